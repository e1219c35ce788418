' Reads and deletes employee lines in func_pdfuncionario and the cp_nota, cp_titulo and cp_extrato
' records tied to them. Every method builds its own SqlConnection from
' string_conexao(wn_registro), so the methods share no state beyond the database. Reads go through
' SqlDataAdapter.Fill and signal failure by returning a table with no columns. Writes run in a
' transaction and return a one-row table with mensagem and vf, where vf is True only after Commit.
' frmPD_GerarCancelamento stamps a codcancela on rows, and frmFuncionaroPD_cancelar deletes by
' that code.
Imports System.Data.SqlClient

Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Removes the linked payable records for wn_chavefundpdfuncionario, then deletes the
    ''' func_pdfuncionario rows stamped with wc_codcancela, all in one transaction so a failure
    ''' leaves every table untouched.
    ''' </summary>
    Public Function frmFuncionaroPD_cancelar(ByVal wn_registro As Integer, ByVal wc_codcancela As String, ByVal wn_chavefundpdfuncionario As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        ' The result starts as vf False with an empty message, so any early return reports failure
        ' unless the commit path sets it to True.
        Dim retorno As New DataTable("retorno")
        retorno.Columns.Add("mensagem", GetType(String))
        retorno.Columns.Add("vf", GetType(Boolean))
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "delete from func_pdfuncionario where codcancela=@pcodcancela"
        cmd.Parameters.Add("pcodcancela", SqlDbType.VarChar)
        cmd.Parameters("pcodcancela").Value = wc_codcancela

        Dim cmd1 As New SqlCommand
        cmd1.Connection = cn
        ' Detaches extrato entries from the titles before those titles are deleted; its subquery
        ' reaches the titles through cp_nota, so it must run while the notes still exist.
        cmd1.CommandText = "update cp_extrato set cod_titulo=null where cod_titulo in (select codigo from cp_titulo where cod_nota in (select codigo from cp_nota where cod_funcpdfuncionario=@pcod_funcpdfuncionario))"
        cmd1.Parameters.Add("pcod_funcpdfuncionario", SqlDbType.Int)
        cmd1.Parameters("pcod_funcpdfuncionario").Value = wn_chavefundpdfuncionario

        Dim cmd2 As New SqlCommand
        cmd2.Connection = cn
        cmd2.CommandText = "delete from cp_nota where cod_funcpdfuncionario=@pcod_funcpdfuncionario"
        cmd2.Parameters.Add("pcod_funcpdfuncionario", SqlDbType.Int)
        cmd2.Parameters("pcod_funcpdfuncionario").Value = wn_chavefundpdfuncionario

        Dim cmd3 As New SqlCommand
        cmd3.Connection = cn
        ' Finds titles through cp_nota, so it has to run before cmd2 deletes the notes, or the
        ' subquery would match nothing and the titles would be left behind.
        cmd3.CommandText = "delete from cp_titulo where cod_nota in (select codigo from cp_nota where cod_funcpdfuncionario=@pcod_funcpdfuncionario)"
        cmd3.Parameters.Add("pcod_funcpdfuncionario", SqlDbType.Int)
        cmd3.Parameters("pcod_funcpdfuncionario").Value = wn_chavefundpdfuncionario
        Dim rst As SqlDataReader
        Dim vn_totreg As Integer = 0
        Dim Transacao As SqlTransaction

        Try
            abrir_cnSQL(cn)
            ' Transacao is only assigned here; if opening or BeginTransaction fails, the method
            ' returns from the Catch, so the second Try always has a live transaction.
            Transacao = cn.BeginTransaction
            cmd.Transaction = Transacao
            cmd1.Transaction = Transacao
            cmd2.Transaction = Transacao
            cmd3.Transaction = Transacao
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try

        Try
            ' Order matters: extrato links first, then titles, then notes, and the
            ' func_pdfuncionario rows last, because each earlier statement selects through rows
            ' that a later one deletes.
            cmd1.ExecuteNonQuery()
            cmd3.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            ' This delete goes by codcancela, not by the key, so it removes every row stamped with
            ' that code, such as a whole group stamped by frmPD_GerarCancelamento.
            cmd.ExecuteNonQuery()
            Transacao.Commit()
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            ' If Rollback itself throws, the inner Catch still closes the connection and returns a
            ' different, connection-related message.
            Try
                Transacao.Rollback()
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = "Não foi possível excluir despesa."
                retorno.Rows(0)("vf") = False
            Catch erro As Exception
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno
    End Function
    ''' <summary>
    ''' Lists the lines issued today at the given store, joined with the employee name and the
    ''' description, ordered by name and then by description.
    ''' </summary>
    Public Function frmDespesasFuncionarioDia(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim retorno As New DataTable("retorno")
        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "select chave,func_cadastro.nome,func_pd.descricao as descricao_pd,valor,grupovm,emissao,vencimento from func_pdfuncionario inner join func_cadastro on func_pdfuncionario.codfunc=func_cadastro.codigo inner join func_pd on func_pdfuncionario.cod_pd=func_pd.codigo where emissao=@pemissao and cod_lojalanca=@pcod_lojalanca order by nome,func_pd.descricao"
        cmd.Parameters.Add("pemissao", SqlDbType.Date)
        cmd.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        ' Today has no time part and the parameter is SqlDbType.Date, so the match covers the
        ' whole current calendar day of the machine running this code.
        cmd.Parameters("pemissao").Value = Today
        cmd.Parameters("pcod_lojalanca").Value = wn_codigoloja
        Dim da As SqlDataAdapter
        Try
            da = New SqlDataAdapter(cmd)
            ' Fill opens and closes the closed connection by itself, which is why no explicit open
            ' or close appears here.
            da.Fill(retorno)
        Catch ex As Exception
            ' On any error the caller receives a table with no columns; a Columns.Count of zero is
            ' how failure can be told apart from a day with no rows.
            retorno.Columns.Clear()
        End Try
        Return retorno
    End Function
    ''' <summary>
    ''' Stamps wc_codcancela on the rows to be cancelled, so a later frmFuncionaroPD_cancelar call
    ''' can delete them by that code.
    ''' </summary>
    Public Function frmPD_GerarCancelamento(ByVal wn_registro As Integer, ByVal wn_chave As Integer, ByVal wc_codcancela As String, ByVal wn_grupovm As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim retorno As New DataTable("retorno")
        retorno.Columns.Add("mensagem", GetType(String))
        retorno.Columns.Add("vf", GetType(Boolean))
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        ' A wn_grupovm of 0 marks only the single row with key wn_chave; any other value marks
        ' every row in that group. For example, if three rows share grupovm 7, all three get the
        ' code and wn_chave is ignored.
        If wn_grupovm = 0 Then
            cmd.CommandText = "update func_pdfuncionario set codcancela=@pcodcancela where chave=@pchave"
            cmd.Parameters.Add("pcodcancela", SqlDbType.VarChar)
            cmd.Parameters.Add("pchave", SqlDbType.Int)
            cmd.Parameters("pcodcancela").Value = wc_codcancela
            cmd.Parameters("pchave").Value = wn_chave
        Else
            cmd.CommandText = "update func_pdfuncionario set codcancela=@pcodcancela where grupovm=@pgrupovm"
            cmd.Parameters.Add("pcodcancela", SqlDbType.VarChar)
            cmd.Parameters.Add("pgrupovm", SqlDbType.Int)
            cmd.Parameters("pcodcancela").Value = wc_codcancela
            cmd.Parameters("pgrupovm").Value = wn_grupovm
        End If

        Dim Transacao As SqlTransaction

        Try
            abrir_cnSQL(cn)
            Transacao = cn.BeginTransaction
            cmd.Transaction = Transacao
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try

        Try
            cmd.ExecuteNonQuery()
            Transacao.Commit()
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                Transacao.Rollback()
                fechar_cn(cn)
                ' Unlike the other writers, this returns the exception's own message to the
                ' caller.
                retorno.Rows(0)("mensagem") = ex.Message
                retorno.Rows(0)("vf") = False
            Catch erro As Exception
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno
    End Function
    ''' <summary>
    ''' Returns False when the first row of parametros has ImpComprovanteFunc equal to 1, and True
    ''' for any other value.
    ''' </summary>
    Public Function frmVerificarLiberacaoImpFuncionario(ByVal wn_registro As Integer) As Boolean
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim wlo_retorno As Boolean = True

        Dim tb As New DataTable("tb")
        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "select ImpComprovanteFunc from parametros"
        Dim da As SqlDataAdapter
        Try
            da = New SqlDataAdapter(cmd)
            da.Fill(tb)
            If tb.Rows(0)("ImpComprovanteFunc") = 1 Then
                wlo_retorno = False
            Else
                wlo_retorno = True
            End If
        Catch ex As Exception
            ' Any exception, including an empty parametros table where Rows(0) throws, counts as
            ' True.
            Return True
        End Try
        Return wlo_retorno
    End Function
    ''' <summary>
    ''' Loads one employee's lines whose func_pd.idPD is 'VM', between two inclusive dates.
    ''' </summary>
    Public Function frmCarregaPDFuncionario(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipodata As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim retorno As New DataTable("retorno")
        Dim cmd As New SqlCommand
        cmd.Connection = cn
        ' wn_tipodata 1 filters by vencimento; every other value filters by emissao. Both forms
        ' sort by vencimento.
        If wn_tipodata = 1 Then
            cmd.CommandText = "select func_pdfuncionario.* from func_pdfuncionario inner join func_pd on func_pdfuncionario.cod_pd=func_pd.codigo where func_pd.idPD='VM' and codfunc=@pcodfunc and func_pdfuncionario.vencimento>=@pdtinicio and func_pdfuncionario.vencimento<=@pdtfinal order by vencimento"
        Else
            cmd.CommandText = "select func_pdfuncionario.* from func_pdfuncionario inner join func_pd on func_pdfuncionario.cod_pd=func_pd.codigo where func_pd.idPD='VM' and codfunc=@pcodfunc and func_pdfuncionario.emissao>=@pdtinicio and func_pdfuncionario.emissao<=@pdtfinal order by vencimento"
        End If

        cmd.Parameters.Add("pcodfunc", SqlDbType.Int)
        ' SqlDbType.Date drops any time part of wd_inicio and wd_final, so both ends cover whole
        ' days.
        cmd.Parameters.Add("pdtinicio", SqlDbType.Date)
        cmd.Parameters.Add("pdtfinal", SqlDbType.Date)
        cmd.Parameters("pcodfunc").Value = wn_codfunc
        cmd.Parameters("pdtinicio").Value = wd_inicio
        cmd.Parameters("pdtfinal").Value = wd_final
        Dim da As SqlDataAdapter
        Try
            da = New SqlDataAdapter(cmd)
            da.Fill(retorno)
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try
        Return retorno
    End Function
    ''' <summary>
    ''' Totals valor per calendar month of vencimento for one employee and one cod_pd within the
    ''' inclusive range.
    ''' </summary>
    Public Function frmLimitesVale(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wn_codpd As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim retorno As Boolean = True
        Dim tb As New DataTable("tb")
        Dim cmd As New SqlCommand
        cmd.Connection = cn
        ' Each row holds one year and month. For example, vencimentos in month 3 for 100 and 50
        ' and one in month 4 for 30 give rows (150, 3) and (30, 4). Months with no lines produce
        ' no row, and the query sets no order.
        cmd.CommandText = "select sum(valor) as totalmes, year(vencimento) as ano, month(vencimento) as mes from func_pdfuncionario  where codfunc=@pcodfunc and cod_pd=@pcod_pd and vencimento>=@pinicio and vencimento<=@pfinal group by year(vencimento), month(vencimento)"
        cmd.Parameters.Add("pcodfunc", SqlDbType.Int)
        cmd.Parameters.Add("pcod_pd", SqlDbType.Int)
        cmd.Parameters.Add("pinicio", SqlDbType.Date)
        cmd.Parameters.Add("pfinal", SqlDbType.Date)
        cmd.Parameters("pcodfunc").Value = wn_codfunc
        cmd.Parameters("pcod_pd").Value = wn_codpd
        cmd.Parameters("pinicio").Value = wd_inicio
        cmd.Parameters("pfinal").Value = wd_final
        Dim da As SqlDataAdapter
        Try
            da = New SqlDataAdapter(cmd)
            da.Fill(tb)
        Catch ex As Exception
            ' As with the other readers, failure is signalled by returning the table with no
            ' columns.
            tb.Columns.Clear()
        End Try
        Return tb
    End Function
    ''' <summary>
    ''' Deletes every func_pdfuncionario row in group wn_grupovm in one transaction; unlike
    ''' frmFuncionaroPD_cancelar, it leaves the cp_ tables unchanged.
    ''' </summary>
    Public Function frmFuncionaroPD_cancelarVelmerex(ByVal wn_registro As Integer, ByVal wn_grupovm As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim retorno As New DataTable("retorno")
        retorno.Columns.Add("mensagem", GetType(String))
        retorno.Columns.Add("vf", GetType(Boolean))
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "delete from func_pdfuncionario where grupovm=@pgrupovm"
        cmd.Parameters.Add("pgrupovm", SqlDbType.Int)
        ' A value of 0 matches every row whose grupovm is 0, the value frmPD_GerarCancelamento
        ' treats as no group.
        cmd.Parameters("pgrupovm").Value = wn_grupovm
        Dim Transacao As SqlTransaction

        Try
            abrir_cnSQL(cn)
            Transacao = cn.BeginTransaction
            cmd.Transaction = Transacao
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try

        Try
            cmd.ExecuteNonQuery()
            Transacao.Commit()
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' A failed Rollback falls through to the inner Catch, which still closes the
                ' connection and returns the connection message.
                Transacao.Rollback()
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = "Não foi possível cadastrar o Vale Presente. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            Catch erro As Exception
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno
    End Function
End Module
End Namespace
