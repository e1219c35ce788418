' Reads and maintains payable invoices (cp_nota), their installments (cp_titulo) and the
' purchase-order receipt headers they were entered from, each public function opening its own
' SqlConnection from string_conexao(wn_registro). Read-only functions build parameterized commands
' and let SqlDataAdapter.Fill open and close the connection, and on any error they return an empty
' DataTable or DataSet instead of throwing. Write functions open the connection through
' abrir_cnSQL, run every command inside one SqlTransaction, commit or roll back, close through
' fechar_cn, and report success as True/False or -1. No state is kept between calls, so they can
' be called in any order.
Imports System.Data.SqlClient

Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Returns the invoices entered for one store between two dates, plus the store's delete-day
    ''' setting, with each invoice's linked purchase-order numbers joined into the relacao_pedidos
    ''' column.
    ''' </summary>
    Public Function frmNotasLancadas_filtro(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_cod_loja As Integer) As DataSet

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim retorno As New DataSet
        ' The tables are later found by name in retorno, so these names must match the ones passed
        ' to Fill below.
        criar_tabela("notas", retorno, True)
        criar_tabela("dias", retorno, True)

        Dim ds_pedidos As New DataTable("pedidos")

        Dim da As SqlDataAdapter

        Dim i, i2 As Integer
        Dim c_relacao As String

        Dim cmd_notas As New SqlCommand
        cmd_notas.Connection = cn
        ' relacao_pedidos starts as an empty string column so it can be filled in memory after the
        ' query, once the order links are known.
        cmd_notas.CommandText = "select cp_nota.codigo," &
                                       "cp_nota.nota," &
                                       "cp_nota.dtemissao," &
                                       "cp_nota.dtlanca," &
                                       "cp_nota.vlliquido, " &
                                       "fornecedor.fantasia as fornecedor_descricao, " &
                                       "usuario.descricao as usuario_descricao, " &
                                       "'' as relacao_pedidos " &
                                       "from cp_nota " &
                                       "inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo " &
                                       "inner join usuario on cp_nota.cod_usuario=usuario.codigo " &
                                       "where cp_nota.dtlanca >= @pdtinicio " &
                                       "and cp_nota.dtlanca <= @pdtfinal " &
                                       "and cp_nota.cod_lojalanca=@pcod_lojalanca " &
                                       "order by cp_nota.dtlanca"
        cmd_notas.Parameters.Add("pdtinicio", SqlDbType.Date)
        cmd_notas.Parameters.Add("pdtfinal", SqlDbType.Date)
        cmd_notas.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        cmd_notas.Parameters("pdtinicio").Value = wd_dtinicio
        cmd_notas.Parameters("pdtfinal").Value = wd_dtfinal
        cmd_notas.Parameters("pcod_lojalanca").Value = wn_cod_loja

        Dim cmd_pedidos As New SqlCommand
        cmd_pedidos.Connection = cn
        ' Uses the same date and store filter as cmd_notas, so it loads the order links for
        ' exactly the invoices that query returns, in one round trip instead of one per invoice.
        cmd_pedidos.CommandText = "select cp_notapedido.*,pedcompra.codigopedido from cp_notapedido " &
                                  "inner join cp_nota on cp_notapedido.cod_nota=cp_nota.codigo " &
                                  "inner join pedcompra on cp_notapedido.cod_pedido=pedcompra.codigo " &
                                  "where cp_nota.dtlanca >= @pdtinicio " &
                                  "and cp_nota.dtlanca <= @pdtfinal " &
                                  "and cp_nota.cod_lojalanca=@pcod_lojalanca"
        cmd_pedidos.Parameters.Add("pdtinicio", SqlDbType.Date)
        cmd_pedidos.Parameters.Add("pdtfinal", SqlDbType.Date)
        cmd_pedidos.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        cmd_pedidos.Parameters("pdtinicio").Value = wd_dtinicio
        cmd_pedidos.Parameters("pdtfinal").Value = wd_dtfinal
        cmd_pedidos.Parameters("pcod_lojalanca").Value = wn_cod_loja

        Dim cmd_dias As New SqlCommand
        cmd_dias.Connection = cn
        ' GETDATE() returns the database server's current time, so callers can compare dates
        ' against the server clock rather than the local one.
        cmd_dias.CommandText = "select dias_excluirnota,GETDATE() as hoje from loja where codigo=@pcodigo"
        cmd_dias.Parameters.Add("pcodigo", SqlDbType.Int)

        cmd_dias.Parameters("pcodigo").Value = wn_cod_loja

        Try

            da = New SqlClient.SqlDataAdapter(cmd_notas)
            da.Fill(retorno.Tables("notas"))

            da = New SqlClient.SqlDataAdapter(cmd_dias)
            da.Fill(retorno.Tables("dias"))

            da = New SqlClient.SqlDataAdapter(cmd_pedidos)
            da.Fill(ds_pedidos)

            ' Nested scan: each invoice row is checked against every link row, which costs
            ' invoices times links comparisons. For example, invoice codigo 10 linked to orders
            ' 501 and 502 ends up as "501" & vbCrLf & "502".
            For i = 0 To retorno.Tables("notas").Rows.Count - 1
                With retorno.Tables("notas").Rows(i)
                    c_relacao = ""

                    For i2 = 0 To ds_pedidos.Rows.Count - 1
                        If .Item("codigo") = ds_pedidos.Rows(i2).Item("cod_nota") Then
                            ' The first match is added without a separator, so the list never
                            ' starts with a line break.
                            If c_relacao = "" Then
                                c_relacao = ds_pedidos.Rows(i2).Item("codigopedido")
                            Else
                                c_relacao = c_relacao & vbCrLf & ds_pedidos.Rows(i2).Item("codigopedido")
                            End If
                        End If
                    Next

                    ' An invoice with no linked orders keeps an empty string here rather than
                    ' DBNull.
                    c_relacao = Trim(c_relacao)

                    .Item("relacao_pedidos") = c_relacao
                End With
            Next

        Catch ex As Exception
            ' Any failure, including one after notas was already filled, removes every table, so
            ' callers get a DataSet with no tables instead of partial data.
            retorno.Tables.Clear()
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Lists the installments (number, title, due date, original amount) of one invoice. The result
    ''' is empty if the invoice has none.
    ''' </summary>
    Public Function dsPagar_Titulos(ByVal wn_registro As Integer, ByVal wn_codnota As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim retorno As New DataTable("retorno")

        Dim da As SqlDataAdapter

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "select nparcela,titulo,dtvencimento,vloriginal from cp_titulo where cod_nota=@pcod_nota"
        cmd.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmd.Parameters("pcod_nota").Value = wn_codnota

        Try

            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(retorno)

        Catch ex As Exception
            ' On error the returned table has no columns, which callers can tell apart from a
            ' successful query with zero rows.
            retorno.Columns.Clear()
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Counts the invoice's installments with cod_status=2. The result is 0 or more on success and
    ''' -1 on any failure, so callers must test for -1 before treating the value as a count.
    ''' </summary>
    Public Function dsPagar_verifica_titulos_pagos(ByVal wn_registro As Integer, ByVal wn_codnota As Integer) As Int32

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim retorno As Integer = -1

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "select count(codigo) as titulos_pagos from cp_titulo where cod_nota=@pcod_nota and cod_status=2"
        cmd.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmd.Parameters("pcod_nota").Value = wn_codnota
        Dim resp As Integer = 0

        Dim tr As SqlTransaction
        Try
            ' A failure to open the connection or start the transaction returns -1 at once, so tr
            ' is always set before the second Try uses it.
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            Return -1
        End Try

        Try
            ' COUNT always returns one row, so ExecuteScalar yields a number here, 0 when nothing
            ' matches.
            resp = cmd.ExecuteScalar

            tr.Commit()
            fechar_cn(cn)

            retorno = resp
        Catch ex As Exception
            Try
                ' If Rollback itself throws, the inner Catch still closes the connection and
                ' returns -1.
                tr.Rollback()
                fechar_cn(cn)

                retorno = -1
            Catch exc As Exception
                fechar_cn(cn)
                retorno = -1
            End Try

        End Try


        Return retorno

    End Function

    ''' <summary>
    ''' Deletes one invoice and everything tied to it in a single transaction, then marks the
    ''' matching receipt headers as not entered again (lancado=0). Returns True only after the
    ''' commit succeeds.
    ''' </summary>
    Public Function frmNotas_Excluir(ByVal wn_registro As Integer, ByVal wn_codnota As Integer) As Boolean

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim retorno As Boolean = False

        Dim ds_nota As New DataTable("notas")
        Dim ds_pedido As New DataTable("pedidos")

        Dim da As SqlDataAdapter

        Dim cmd_buscar As New SqlCommand
        cmd_buscar.Connection = cn
        ' The invoice header is needed to find the receipt headers later, so it is read inside the
        ' transaction before any delete removes it.
        cmd_buscar.CommandText = "select nota,dtemissao,vlliquido,cod_lojalanca from cp_nota where codigo=@pcodigo"
        cmd_buscar.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_buscar.Parameters("pcodigo").Value = wn_codnota

        Dim cmd_buscar_pedidos As New SqlCommand
        cmd_buscar_pedidos.Connection = cn
        ' The linked order codes are also read before cp_notapedido is emptied, because that
        ' delete would lose them.
        cmd_buscar_pedidos.CommandText = "select cod_pedido from cp_notapedido where cod_nota=@pcod_nota"
        cmd_buscar_pedidos.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmd_buscar_pedidos.Parameters("pcod_nota").Value = wn_codnota

        Dim cmd_nota As New SqlCommand
        cmd_nota.Connection = cn
        cmd_nota.CommandText = "delete from cp_nota where codigo=@pcodigo"
        cmd_nota.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_nota.Parameters("pcodigo").Value = wn_codnota

        Dim cmd_titulo As New SqlCommand
        cmd_titulo.Connection = cn
        cmd_titulo.CommandText = "delete from cp_titulo where cod_nota=@pcodigo"
        cmd_titulo.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_titulo.Parameters("pcodigo").Value = wn_codnota

        Dim cmd_digital_pagar As New SqlCommand
        cmd_digital_pagar.Connection = cn
        cmd_digital_pagar.CommandText = "delete from digital_pagar where cod_nota=@pcodigo"
        cmd_digital_pagar.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_digital_pagar.Parameters("pcodigo").Value = wn_codnota

        Dim cmd_notapedido As New SqlCommand
        cmd_notapedido.Connection = cn
        cmd_notapedido.CommandText = "delete from cp_notapedido where cod_nota=@pcodigo"
        cmd_notapedido.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_notapedido.Parameters("pcodigo").Value = wn_codnota


        Dim cmd_recebecabec As New SqlCommand
        cmd_recebecabec.Connection = cn
        ' A receipt header is reset only when number, issue date, amount, store and order all
        ' match the deleted invoice, so headers for other invoices on the same order are left
        ' alone.
        cmd_recebecabec.CommandText = "update pedcompra_recebecabec set lancado=0 where numeronf=@pnumeronf and emissaonf=@pemissaonf and valornf=@pvalornf and cod_loja=@pcod_loja and cod_pedcompra=@pcod_pedcompra"
        cmd_recebecabec.Parameters.Add("pnumeronf", SqlDbType.Int)
        cmd_recebecabec.Parameters.Add("pemissaonf", SqlDbType.Date)
        cmd_recebecabec.Parameters.Add("pvalornf", SqlDbType.Decimal)
        cmd_recebecabec.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_recebecabec.Parameters.Add("pcod_pedcompra", SqlDbType.Int)


        ' Every command joins the same transaction, so either the deletes and resets are all
        ' committed or none of them are.
        Dim tr As SqlTransaction
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd_buscar.Transaction = tr
            cmd_buscar_pedidos.Transaction = tr
            cmd_nota.Transaction = tr
            cmd_titulo.Transaction = tr
            cmd_digital_pagar.Transaction = tr
            cmd_notapedido.Transaction = tr
            cmd_recebecabec.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            Return False
        End Try

        Dim c_nota As String = ""
        Dim n_nota As Integer = 0
        Dim i As Integer

        Try

            da = New SqlClient.SqlDataAdapter(cmd_buscar)
            da.Fill(ds_nota)

            da = New SqlClient.SqlDataAdapter(cmd_buscar_pedidos)
            da.Fill(ds_pedido)

            ' Rows keyed by cod_nota are removed before the cp_nota row itself.
            cmd_notapedido.ExecuteNonQuery()
            cmd_digital_pagar.ExecuteNonQuery()
            cmd_titulo.ExecuteNonQuery()
            cmd_nota.ExecuteNonQuery()

            ' If the invoice does not exist, the deletes affect no rows, nothing is reset, and the
            ' function still commits and returns True.
            If ds_nota.Rows.Count <> 0 Then
                c_nota = ds_nota.Rows(0).Item("nota")
                ' numeronf is bound as Int, so the reset only happens when the text invoice number
                ' is numeric. For example, "1234" becomes 1234 and resets the headers, while "A12"
                ' skips the reset but the deletes are still committed.
                If IsNumeric(c_nota) Then
                    n_nota = c_nota

                    If ds_pedido.Rows.Count <> 0 Then

                        For i = 0 To ds_pedido.Rows.Count - 1

                            With ds_pedido.Rows(i)
                                ' Only pcod_pedcompra changes between iterations; the other four
                                ' values come from the single invoice row.
                                cmd_recebecabec.Parameters("pnumeronf").Value = n_nota
                                cmd_recebecabec.Parameters("pemissaonf").Value = ds_nota.Rows(0).Item("dtemissao")
                                cmd_recebecabec.Parameters("pvalornf").Value = ds_nota.Rows(0).Item("vlliquido")
                                cmd_recebecabec.Parameters("pcod_loja").Value = ds_nota.Rows(0).Item("cod_lojalanca")

                                cmd_recebecabec.Parameters("pcod_pedcompra").Value = .Item("cod_pedido")

                                cmd_recebecabec.ExecuteNonQuery()
                            End With

                        Next

                    End If

                End If
            End If

            tr.Commit()
            fechar_cn(cn)

            retorno = True
        Catch ex As Exception
            Try
                ' Any failure in the reads, deletes or resets undoes the whole transaction and
                ' returns False.
                tr.Rollback()
                fechar_cn(cn)

                retorno = False
            Catch exc As Exception
                fechar_cn(cn)
                retorno = False
            End Try

        End Try


        Return retorno

    End Function

    ''' <summary>
    ''' Lists one store's receipt headers from the last five days, with the order number and
    ''' supplier name, oldest first, so their invoice data can be reviewed.
    ''' </summary>
    Public Function dsPagar_CorrigirCabecalho(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim retorno As New DataTable("retorno")

        ' Uses the local machine's date, not the server's. If today is the 20th, headers dated the
        ' 15th or later are returned.
        Dim dt_buscar As Date = Today.AddDays(-5)

        Dim da As SqlDataAdapter

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "select pedcompra_recebecabec.codigo,pedcompra_recebecabec.data,pedcompra_recebecabec.numeronf,pedcompra_recebecabec.valornf,pedcompra_recebecabec.emissaonf,pedcompra_recebecabec.lancado,pedcompra.codigopedido,fornecedor.fantasia from pedcompra_recebecabec inner join pedcompra on pedcompra_recebecabec.cod_pedcompra=pedcompra.codigo inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo where pedcompra_recebecabec.cod_loja=@pcod_loja and pedcompra_recebecabec.data>=@pdata order by pedcompra_recebecabec.data"
        cmd.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd.Parameters.Add("pdata", SqlDbType.Date)
        cmd.Parameters("pcod_loja").Value = wn_cod_loja
        cmd.Parameters("pdata").Value = dt_buscar

        Try

            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(retorno)

        Catch ex As Exception
            ' On error the table comes back with no columns.
            retorno.Columns.Clear()
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Overwrites the invoice number, amount and issue date of the receipt header whose codigo is
    ''' wn_codnota.
    ''' </summary>
    Public Function frmCorrigirNotaRecebimento_Corrigir(ByVal wn_registro As Integer, ByVal wn_codnota As Integer, ByVal wn_numeronf As Integer, ByVal wn_valornf As Single, ByVal wd_emissaonf As Date) As Boolean
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim retorno As Boolean = False

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "update pedcompra_recebecabec set numeronf=@pnumeronf,valornf=@pvalornf,emissaonf=@pemissaonf where codigo=@pcodigo"
        cmd.Parameters.Add("pnumeronf", SqlDbType.Int)
        cmd.Parameters.Add("pvalornf", SqlDbType.Decimal)
        cmd.Parameters.Add("pemissaonf", SqlDbType.Date)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd.Parameters("pnumeronf").Value = wn_numeronf
        cmd.Parameters("pvalornf").Value = wn_valornf
        cmd.Parameters("pemissaonf").Value = wd_emissaonf
        cmd.Parameters("pcodigo").Value = wn_codnota


        Dim tr As SqlTransaction
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            Return False
        End Try


        Try

            ' The affected-row count is ignored, so a codigo that matches no header still commits
            ' and returns True.
            cmd.ExecuteNonQuery()

            tr.Commit()
            fechar_cn(cn)

            retorno = True
        Catch ex As Exception
            Try
                ' Any failure rolls back and returns False, even if the rollback itself throws.
                tr.Rollback()
                fechar_cn(cn)

                retorno = False
            Catch exc As Exception
                fechar_cn(cn)
                retorno = False
            End Try

        End Try


        Return retorno
    End Function

    ''' <summary>
    ''' Finds the most recently entered invoice for a supplier with a given invoice number. An empty
    ''' table means none has been entered yet.
    ''' </summary>
    Public Function dsPagar_VerificarNotaLancada(ByVal wn_registro As Integer, ByVal wn_codfornecedor As Integer, ByVal wn_codnota As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim retorno As New DataTable("retorno")

        Dim da As SqlDataAdapter

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "select top 1 * from cp_nota where cod_fornecedor=@pcod_fornecedor and nota=@pnota order by dtlanca desc"
        cmd.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        ' The number is sent as a VarChar parameter, so it is compared with the nota column as
        ' text.
        cmd.Parameters.Add("pnota", SqlDbType.VarChar)
        cmd.Parameters("pcod_fornecedor").Value = wn_codfornecedor
        cmd.Parameters("pnota").Value = wn_codnota

        Try

            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(retorno)

        Catch ex As Exception
            retorno.Columns.Clear()
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Same check as dsPagar_VerificarNotaLancada, but matched on the access key alone, regardless
    ''' of supplier.
    ''' </summary>
    Public Function dsPagar_VerificarNotaLancadaPelaChaveAcesso(ByVal wn_registro As Integer, ByVal wc_chaveacesso As String) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim retorno As New DataTable("retorno")

        Dim da As SqlDataAdapter

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        ' If several invoices share the key, top 1 with dtlanca desc keeps only the latest entry.
        cmd.CommandText = "select top 1 * from cp_nota where chaveacesso=@pchaveacesso order by dtlanca desc"
        cmd.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        cmd.Parameters("pchaveacesso").Value = wc_chaveacesso

        Try

            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(retorno)

        Catch ex As Exception
            retorno.Columns.Clear()
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Collects default lookup values for entering an invoice from a purchase order: a title
    ''' location, a goods group and subgroup, the store's cost centers, and the order's payment-term
    ''' day offsets.
    ''' </summary>
    Public Function dsPagar_TabelasGeraisIntegrado(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_codpedido As Integer) As DataSet

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim retorno As New DataSet
        criar_tabela("local_titulo", retorno, True)
        criar_tabela("grupo", retorno, True)
        criar_tabela("subgrupo", retorno, True)
        criar_tabela("ccusto", retorno, True)
        criar_tabela("formapagto", retorno, True)

        Dim da As SqlDataAdapter

        Dim cmd_local_titulo As New SqlCommand
        cmd_local_titulo.Connection = cn
        ' Rows are ordered by pendente, so a row with ID='B' and a lower pendente comes before
        ' rows that qualify only through pendente=1.
        cmd_local_titulo.CommandText = "select top 1 codigo from cp_localtitulo where ID='B' or pendente=1 order by pendente"

        Dim cmd_grupo As New SqlCommand
        cmd_grupo.Connection = cn
        ' For grupo and subgrupo, the lowest codigo flagged mercadoria=1 is the default.
        cmd_grupo.CommandText = "select top 1 codigo from cp_grupo where mercadoria=1 order by codigo"

        Dim cmd_subgrupo As New SqlCommand
        cmd_subgrupo.Connection = cn
        cmd_subgrupo.CommandText = "select top 1 codigo from cp_subgrupo where mercadoria=1 order by codigo"

        Dim cmd_ccusto As New SqlCommand
        cmd_ccusto.Connection = cn
        cmd_ccusto.CommandText = "select codigo,cod_cc from cp_ccusto where cod_loja=@pcod_loja"
        cmd_ccusto.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_ccusto.Parameters("pcod_loja").Value = wn_cod_loja

        Dim cmd_formapagto As New SqlCommand
        cmd_formapagto.Connection = cn
        cmd_formapagto.CommandText = "select cod_formapagto from pedcompra where codigo=@pcodigo"
        cmd_formapagto.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_formapagto.Parameters("pcodigo").Value = wn_codpedido

        Dim cmd_formapagto_dias As New SqlCommand
        cmd_formapagto_dias.Connection = cn
        ' Reaches the day offsets through the order's payment form. For example, a form with 30,
        ' 60 and 90 days gives three rows in that ascending order, and an order without a matching
        ' form gives none.
        cmd_formapagto_dias.CommandText = "select formapagto_dias.qtde from formapagto_dias inner join formapagto on formapagto_dias.cod_formapagto=formapagto.codigo inner join pedcompra on formapagto.codigo=pedcompra.cod_formapagto where pedcompra.codigo=@pcodigo order by formapagto_dias.qtde"
        cmd_formapagto_dias.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_formapagto_dias.Parameters("pcodigo").Value = wn_codpedido

        Try

            da = New SqlClient.SqlDataAdapter(cmd_local_titulo)
            da.Fill(retorno.Tables("local_titulo"))

            da = New SqlClient.SqlDataAdapter(cmd_grupo)
            da.Fill(retorno.Tables("grupo"))

            da = New SqlClient.SqlDataAdapter(cmd_subgrupo)
            da.Fill(retorno.Tables("subgrupo"))

            da = New SqlClient.SqlDataAdapter(cmd_ccusto)
            da.Fill(retorno.Tables("ccusto"))

            da = New SqlClient.SqlDataAdapter(cmd_formapagto_dias)
            ' The formapagto table receives the qtde day offsets from cmd_formapagto_dias, not the
            ' cod_formapagto column.
            da.Fill(retorno.Tables("formapagto"))

        Catch ex As Exception
            ' Any failure removes every table, so callers get an empty DataSet rather than some
            ' defaults without the others.
            retorno.Tables.Clear()
        End Try

        Return retorno

    End Function

End Module
End Namespace
