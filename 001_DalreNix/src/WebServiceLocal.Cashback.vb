' Cashback database operations against cb_cabec and its related tables. The write methods each
' build parameterized commands and open the connection through abrir_cnSQL. They run inside one
' SqlTransaction, commit or roll back, close through fechar_cn, and report the outcome in a
' one-row "retorno" table whose vf column is True only after a successful commit. Those methods
' move a cashback between statuses: validation sets 3, and reversal or reactivation sets 1. The
' read methods never open the connection themselves, because SqlDataAdapter.Fill opens and closes
' a closed connection on its own. On any error the read methods return a column-less table or an
' empty DataSet instead of throwing.
Imports System.Data.SqlClient
Imports System.Data.Sql

Namespace DalreNix
Partial Module WebServiceLocal
#Region "Cashback Blue Loja"
    ''' <summary>
    ''' Redeems a batch of cashback codes all-or-nothing. Every codigo in tbCodigos is checked for
    ''' status 1 before any row is updated. tbCodigos must carry codigo, vlvenda and vlemissao
    ''' columns. The single wn_vldescontoefetivocupom value is written to every row of the batch.
    ''' </summary>
    Public Function frmCB_ValidarCashBack(wn_registro As Integer, tbCodigos As DataTable, wn_vldescontoefetivocupom As Single) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New DataTable("retorno")
        tbRetorno.Columns.Add("mensagem", GetType(System.String))
        tbRetorno.Columns.Add("vf", GetType(System.Boolean))
        ' The result always has exactly one row, pre-set to failure, so every early return below
        ' reports vf False.
        tbRetorno.Rows.Add()

        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim cmdVerifica As New SqlCommand
        cmdVerifica.Connection = cn
        ' updlock with rowlock keeps the checked rows locked until commit or rollback, so another
        ' caller cannot change a status between this check and the update that follows.
        cmdVerifica.CommandText = "select cod_status from cb_cabec with (updlock, rowlock) where codigo=@pcodigo"
        cmdVerifica.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "update cb_cabec set cod_status=3,vlvenda=@pvlvenda,dtefetiva=@pdtefetiva,vldescontoefetivocupom=@pvldescontoefetivocupom,vlemissao=@pvlemissao where codigo=@pcodigo"
        cmd.Parameters.Add("pvlvenda", SqlDbType.Decimal)
        cmd.Parameters.Add("pdtefetiva", SqlDbType.Date)
        cmd.Parameters.Add("pvldescontoefetivocupom", SqlDbType.Decimal)
        cmd.Parameters.Add("pvlemissao", SqlDbType.Decimal)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim t As SqlTransaction
        Dim li_st As Integer = 0
        Dim n As Integer
        Dim lb_vf As Boolean = True

        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cmdVerifica.Transaction = t
            cmd.Transaction = t
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            ' With an empty tbCodigos both loops do nothing, the transaction commits, and the
            ' method reports success.
            For n = 0 To tbCodigos.Rows.Count - 1
                With tbCodigos.Rows(n)
                    cmdVerifica.Parameters("pcodigo").Value = .Item("codigo")
                    ' A code with no row makes ExecuteScalar return Nothing, which becomes 0 in
                    ' the Integer variable, so an unknown code fails the check just like an
                    ' already used one.
                    li_st = cmdVerifica.ExecuteScalar

                    ' For example, with statuses 1 and 3 the loop stops at the second row, lb_vf
                    ' becomes False, and no update runs for either row.
                    If li_st <> 1 Then
                        lb_vf = False
                        Exit For
                    End If
                End With
            Next

            If lb_vf Then
                For n = 0 To tbCodigos.Rows.Count - 1
                    With tbCodigos.Rows(n)
                        cmd.Parameters("pvlvenda").Value = .Item("vlvenda")
                        ' Today carries no time part, matching the Date-typed parameter.
                        cmd.Parameters("pdtefetiva").Value = Today
                        cmd.Parameters("pvldescontoefetivocupom").Value = wn_vldescontoefetivocupom
                        cmd.Parameters("pvlemissao").Value = .Item("vlemissao")
                        cmd.Parameters("pcodigo").Value = .Item("codigo")
                        cmd.ExecuteNonQuery()
                    End With
                Next
            End If

            ' The commit also runs when validation failed. Nothing was written then, but
            ' committing ends the transaction and releases the update locks.
            t.Commit()
            fechar_cn(cn)

            If lb_vf = True Then
                tbRetorno.Rows(0)("mensagem") = ""
                tbRetorno.Rows(0)("vf") = True
            Else
                ' This message is returned for any status other than 1, including codes that were
                ' not found.
                tbRetorno.Rows(0)("mensagem") = "Código de Resgate já utilizado."
                tbRetorno.Rows(0)("vf") = False
            End If
        Catch ex As Exception
            ' Rollback can itself throw, for example when the connection dropped. The inner Catch
            ' then replaces the exception text with a generic connection message.
            Try
                t.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = ex.Message
                tbRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbRetorno
    End Function

    ''' <summary>
    ''' Undoes a validation for each codigo. It resets status to 1, zeroes the sale and discount,
    ''' clears dtefetiva and restores vlemissao from vlemissaoinicial. The current status is not
    ''' checked, and a codigo with no row updates nothing without raising an error.
    ''' </summary>
    Public Function frmCB_EstornoValidacao(wn_registro As Integer, tbCodigos As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New DataTable("retorno")
        tbRetorno.Columns.Add("mensagem", GetType(System.String))
        tbRetorno.Columns.Add("vf", GetType(System.Boolean))
        tbRetorno.Rows.Add()

        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "update cb_cabec set cod_status=1,vlvenda=0,dtefetiva=null,vldescontoefetivocupom=0,vlemissao=vlemissaoinicial where codigo=@pcodigo"
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim t As SqlTransaction
        Dim n As Integer

        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cmd.Transaction = t
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        ' All resets share one transaction, so a failure on any row rolls back the rows already
        ' reset.
        Try
            For n = 0 To tbCodigos.Rows.Count - 1
                With tbCodigos.Rows(n)
                    cmd.Parameters("pcodigo").Value = .Item("codigo")
                    cmd.ExecuteNonQuery()
                End With
            Next

            t.Commit()
            fechar_cn(cn)

            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                t.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = ex.Message
                tbRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbRetorno
    End Function

    ''' <summary>
    ''' Lists a client's cashbacks with status 1 that have not expired, soonest expiry first. The
    ''' liberausomesmodia flag decides whether cashbacks issued today are included.
    ''' </summary>
    Public Function buscar_cashback_cliente(wn_registro As Integer, wn_codcliente As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbCabec As New DataTable("retorno")
        Dim tbParametros As New DataTable("liberauso")
        Dim da As SqlDataAdapter

        '1 = Disponível

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        ' cross join cb_parametros repeats each cb_cabec row once per cb_parametros row, so a
        ' single parameters row gives one result row per cashback. The left join keeps cashbacks
        ' without a coupon, with the coupon columns defaulted to 0 by isnull. The last four
        ' columns are constants ('' or 0) in every row.
        cmd.CommandText = "select cb_cabec.codigo, cb_cabec.cod_tipo, cb_cabec.codigocb, cb_cabec.celatual, cb_cabec.vlemissao, cb_cabec.dtvalidade, " &
            "cb_cabec.dtemissao, cb_cabec.cod_tipomsg, cb_cabec.percentualmincabec, cb_parametros.permiteparcial, cb_parametros.UtilizacaoMultipla, cb_parametros.diasvencidoreativa, " &
            "isnull(cb_cupomdesconto.cod_marca,0) as cod_marca, isnull(cb_cupomdesconto.cod_categoria,0) as cod_categoria, isnull(cb_cupomdesconto.cupomreais,0) as cupomreais, " &
            "isnull(cb_cupomdesconto.compraminima,0) as compraminima, cast('' as varchar) as codigoresgate, cast(0 as bit) as validou, " &
            "cast(0 as decimal) as vlvendaproporcional, cast(0 as decimal) as vlemissaoproporcional " &
            "from cb_cabec " &
            " cross join cb_parametros " &
            " left join cb_cupomdesconto on cb_cabec.cod_cupom=cb_cupomdesconto.codigo " &
            "where " &
            "cb_cabec.cod_cliente=@pcod_cliente and cb_cabec.cod_status=1 and cb_cabec.dtvalidade>=@pdtvalidade " &
            "order by cb_cabec.dtvalidade"
        cmd.Parameters.Add("pcod_cliente", SqlDbType.VarChar)
        cmd.Parameters.Add("pdtvalidade", SqlDbType.Date)
        cmd.Parameters("pcod_cliente").Value = wn_codcliente
        cmd.Parameters("pdtvalidade").Value = Today

        Dim cmd2 As New SqlCommand
        cmd2.Connection = cn
        ' Same query as cmd plus dtemissao < today, which drops cashbacks issued today.
        cmd2.CommandText = "select cb_cabec.codigo, cb_cabec.cod_tipo, cb_cabec.codigocb, cb_cabec.celatual, cb_cabec.vlemissao, cb_cabec.dtvalidade, " &
            "cb_cabec.dtemissao, cb_cabec.cod_tipomsg, cb_cabec.percentualmincabec, cb_parametros.permiteparcial, cb_parametros.UtilizacaoMultipla, cb_parametros.diasvencidoreativa, " &
            "isnull(cb_cupomdesconto.cod_marca,0) as cod_marca, isnull(cb_cupomdesconto.cod_categoria,0) as cod_categoria, isnull(cb_cupomdesconto.cupomreais,0) as cupomreais, " &
            "isnull(cb_cupomdesconto.compraminima,0) as compraminima, cast('' as varchar) as codigoresgate, cast(0 as bit) as validou, " &
            "cast(0 as decimal) as vlvendaproporcional, cast(0 as decimal) as vlemissaoproporcional " &
            "from cb_cabec " &
            " cross join cb_parametros " &
            " left join cb_cupomdesconto on cb_cabec.cod_cupom=cb_cupomdesconto.codigo " &
            "where " &
            "cb_cabec.cod_cliente=@pcod_cliente and cb_cabec.cod_status=1 and cb_cabec.dtvalidade>=@pdtvalidade and cb_cabec.dtemissao<@pdtemissao " &
            "order by cb_cabec.dtvalidade"
        cmd2.Parameters.Add("pcod_cliente", SqlDbType.VarChar)
        cmd2.Parameters.Add("pdtvalidade", SqlDbType.Date)
        cmd2.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmd2.Parameters("pcod_cliente").Value = wn_codcliente
        cmd2.Parameters("pdtvalidade").Value = Today
        cmd2.Parameters("pdtemissao").Value = Today

        Dim cmd3 As New SqlCommand
        cmd3.Connection = cn
        cmd3.CommandText = "select liberausomesmodia from cb_parametros"

        ' Only the first cb_parametros row is read. An empty table throws on Rows(0) and ends in
        ' the Catch.
        Try
            da = New SqlDataAdapter(cmd3)
            da.Fill(tbParametros)

            ' When the flag is True, same-day cashbacks are usable and the unrestricted query
            ' runs.
            If tbParametros.Rows(0)("liberausomesmodia") = True Then
                da = New SqlDataAdapter(cmd)
                da.Fill(tbCabec)
            Else
                da = New SqlDataAdapter(cmd2)
                da.Fill(tbCabec)
            End If
        Catch ex As Exception
            ' Removing the columns lets a caller tell a failed read (no columns) from a client
            ' with no cashback (columns present, zero rows).
            tbCabec.Columns.Clear()
        End Try

        Return tbCabec
    End Function

    ''' <summary>
    ''' Records a message sent for a cashback. It updates the cashback's message type and last-send
    ''' date and inserts a log row into cb_mensagem, committing both together or neither.
    ''' </summary>
    Public Function CB_RegistrarNovaMensagem(wn_registro As Integer, wn_codigo As Integer, wc_celular As String, wn_tipomsg As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New DataTable("retorno")
        tbRetorno.Columns.Add("mensagem", GetType(System.String))
        tbRetorno.Columns.Add("vf", GetType(System.Boolean))
        tbRetorno.Rows.Add()

        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        ' Hour, minute and second all come from one read of Now, so the three parts belong to the
        ' same instant.
        Dim agora As Date = Now
        Dim hora As String = strzeron(Hour(agora), 2) & ":" & strzeron(Minute(agora), 2) & ":" & strzeron(Second(agora), 2)

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "update cb_cabec set cod_tipomsg=@pcod_tipomsg,ultimoenvio=@pultimoenvio where codigo=@pcodigo"
        cmd.Parameters.Add("pcod_tipomsg", SqlDbType.Int)
        cmd.Parameters.Add("pultimoenvio", SqlDbType.Date)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd.Parameters("pcod_tipomsg").Value = wn_tipomsg
        cmd.Parameters("pultimoenvio").Value = Today
        cmd.Parameters("pcodigo").Value = wn_codigo

        Dim cmd2 As New SqlCommand
        cmd2.Connection = cn
        cmd2.CommandText = "insert into cb_mensagem (cod_cabec,cod_tipomsg,dtmensagem,hrmensagem,celmensagem) values (@pcod_cabec,@pcod_tipomsg,@pdtmensagem,@phrmensagem,@pcelmensagem)"
        cmd2.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmd2.Parameters.Add("pcod_tipomsg", SqlDbType.Int)
        cmd2.Parameters.Add("pdtmensagem", SqlDbType.Date)
        cmd2.Parameters.Add("phrmensagem", SqlDbType.Time)
        cmd2.Parameters.Add("pcelmensagem", SqlDbType.VarChar)
        cmd2.Parameters("pcod_cabec").Value = wn_codigo
        cmd2.Parameters("pcod_tipomsg").Value = wn_tipomsg
        cmd2.Parameters("pdtmensagem").Value = Today
        cmd2.Parameters("phrmensagem").Value = hora
        cmd2.Parameters("pcelmensagem").Value = wc_celular

        Dim t As SqlTransaction

        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cmd.Transaction = t
            cmd2.Transaction = t
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            ' The update runs before the insert. If the insert fails, the rollback also undoes the
            ' update.
            cmd.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()

            t.Commit()
            fechar_cn(cn)
            tbRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                t.Rollback()
                fechar_cn(cn)
                ' Err.Description holds the message of the exception just caught.
                tbRetorno.Rows(0)("mensagem") = Err.Description
                tbRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbRetorno
    End Function

    ''' <summary>
    ''' Loads a client's cashbacks that expired within the last wn_diasvencidoreativa days,
    ''' excluding statuses 0 and 3, together with every cb_parametros row.
    ''' </summary>
    Public Function buscar_cashback_vencido(wn_registro As Integer, wn_codcliente As Integer, wn_diasvencidoreativa As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim ds As New DataSet
        criar_tabela("cb_cabec", ds, True)
        criar_tabela("cb_parametros", ds, True)
        ' The day count is negated so AddDays moves backwards. With 30, pdtinicio is 30 days
        ' before today, and the query returns rows whose dtvalidade lies from that day up to
        ' yesterday, because today itself is excluded by the strict less-than.
        wn_diasvencidoreativa = wn_diasvencidoreativa * -1

        Dim da As SqlDataAdapter

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "select * from cb_cabec where cod_cliente = @pcod_cliente and cod_status<>0 and cod_status<>3 " & _
                          "and dtvalidade<@pdtvalidade and dtvalidade>=@pdtinicio"
        cmd.Parameters.Add("pcod_cliente", SqlDbType.VarChar)
        cmd.Parameters.Add("pdtvalidade", SqlDbType.Date)
        cmd.Parameters.Add("pdtinicio", SqlDbType.Date)
        cmd.Parameters("pcod_cliente").Value = wn_codcliente
        cmd.Parameters("pdtvalidade").Value = Today
        cmd.Parameters("pdtinicio").Value = Today.AddDays(wn_diasvencidoreativa)

        Dim cmd2 As New SqlCommand
        cmd2.Connection = cn
        cmd2.CommandText = "select * from cb_parametros"

        Try
            da = New SqlDataAdapter(cmd)
            ' Each Fill targets a table already created in the DataSet by criar_tabela, so both
            ' results come back under the fixed names cb_cabec and cb_parametros.
            da.Fill(ds.Tables("cb_cabec"))

            da = New SqlDataAdapter(cmd2)
            da.Fill(ds.Tables("cb_parametros"))
        Catch ex As Exception
            ' On any failure all tables are removed, so callers get an empty DataSet even if the
            ' first Fill had succeeded.
            ds.Tables.Clear()
        End Try

        Return ds
    End Function

    ''' <summary>
    ''' Reactivates one cashback. It sets status 1, a new validity counted from today, a new minimum
    ''' percentage and the cashbackreativado flag. The current status is not checked first.
    ''' </summary>
    Public Function CB_RenegociarCashback(wn_registro As Integer, wn_codigocashback As Integer, wn_validadediasreativado As Integer, _
        wn_percentualminreativado As Single) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New DataTable("retorno")
        tbRetorno.Columns.Add("mensagem", GetType(System.String))
        tbRetorno.Columns.Add("vf", GetType(System.Boolean))
        tbRetorno.Rows.Add()

        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "update cb_cabec set cod_status=1,dtvalidade=@pdtvalidade,percentualmincabec=@ppercentualmincabec,cashbackreativado=1 where codigo = @pcodigo"
        cmd.Parameters.Add("pdtvalidade", SqlDbType.Date)
        cmd.Parameters.Add("ppercentualmincabec", SqlDbType.Decimal)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)
        ' For example, wn_validadediasreativado = 15 makes the cashback valid until 15 days after
        ' today, since the query compares dtvalidade with >= today.
        cmd.Parameters("pdtvalidade").Value = Today.AddDays(wn_validadediasreativado)
        cmd.Parameters("ppercentualmincabec").Value = wn_percentualminreativado
        cmd.Parameters("pcodigo").Value = wn_codigocashback

        Dim t As SqlTransaction

        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cmd.Transaction = t
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("vf") = False
            ' Unlike the other methods, an open failure here also returns the error text in
            ' mensagem.
            tbRetorno.Rows(0)("mensagem") = Err.Description
            Return tbRetorno
        End Try

        Try
            ' An unknown codigo updates no row without raising an error, so vf is still True.
            cmd.ExecuteNonQuery()

            t.Commit()
            fechar_cn(cn)

            tbRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                t.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = Err.Description
                tbRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbRetorno
    End Function
#End Region
End Module
End Namespace
