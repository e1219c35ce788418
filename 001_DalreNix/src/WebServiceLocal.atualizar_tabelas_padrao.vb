' Runs a batch of insert, update and delete statements, described by two DataTables, inside one
' SQL Server transaction and reports the outcome in a one-row table. Each tbTabelas row gives one
' statement: its table, its command and an optional where column with an integer value. tbCampos
' rows give the columns and typed values and are linked to a statement by table name. Statement
' text uses bracket-quoted names from identificador_sql, and values are passed as parameters named
' from each field row's index. On success the returned code is the caller's key, the top value of
' a key column read before commit, or zero; any failure rolls back and returns vf False.
Namespace DalreNix
Partial Module WebServiceLocal
    ''' <summary>
    ''' wn_registro selects the connection string through string_conexao; wn_voltarchave is returned
    ''' as codigo only when wc_tabelacodigo is "VOLTARCHAVE".
    ''' </summary>
    Public Function atualizar_tabelas_padrao(wn_registro As Integer, tbTabelas As DataTable, tbCampos As DataTable, wc_tabelacodigo As String, wc_campocodigo As String, wn_voltarchave As Integer) As DataTable
        'wc_tabelacodigo/wc_campocodigo: para usar como retorno para o programa principal de algum campo chave

        Dim wd_agora As Date = Now
        ' Built once from the hour, minute and second of wd_agora, each passed through strzeron
        ' with width 2, so every HORASISTEMA field in this call gets the same time.
        Dim wc_horaagora As String = strzeron(Hour(wd_agora), 2) & ":" & strzeron(Minute(wd_agora), 2) & ":" & strzeron(Second(wd_agora), 2)

        Dim n, j As Integer
        Dim c_cn As New SqlClient.SqlConnection
        c_cn.ConnectionString = string_conexao(wn_registro)
        ' The single result row starts as a failure with code 0, and each exit path overwrites it.
        Dim tbRetorno As New DataTable("retorno")
        tbRetorno.Columns.Add("codigo", GetType(Integer))
        tbRetorno.Columns.Add("vf", GetType(Boolean))
        tbRetorno.Columns.Add("mensagem", GetType(String))
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("codigo") = 0
        tbRetorno.Rows(0)("vf") = False
        tbRetorno.Rows(0)("mensagem") = ""
        Dim wn_voltar_chave_atualizar As Integer = 0

        Dim wl_errodigitacao As Boolean = False


        Dim wvf_tabela_valida As Boolean


        'Verificar se não há erro de digitação no comando
        For n = 0 To tbCampos.Rows.Count - 1

            ' Every field row must name a table listed in tbTabelas. One unmatched row aborts
            ' before any connection is opened. Tables that have no field rows pass this check.
            wvf_tabela_valida = False
            For j = 0 To tbTabelas.Rows.Count - 1
                If tbCampos.Rows(n)("tabela") = tbTabelas.Rows(j)("tabela") Then
                    wvf_tabela_valida = True
                    Exit For
                End If
            Next

            If Not wvf_tabela_valida Then
                tbRetorno.Rows(0)("mensagem") = "ERRO DE DIGITAÇÃO DE COMANDO"
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
                Return tbRetorno
            End If

        Next

        Dim c_cmdSQL As New SqlClient.SqlCommand
        c_cmdSQL.Connection = c_cn

        Dim c_cmdConsulta As New SqlClient.SqlCommand
        c_cmdConsulta.Connection = c_cn
        ' Reads the highest value of the key column. It runs after all statements and inside the
        ' same transaction, so it sees rows just inserted. For example, if the column held 41 and
        ' an insert added 42, it returns 42.
        c_cmdConsulta.CommandText = "select top 1 " & identificador_sql(wc_campocodigo) & " from " & identificador_sql(wc_tabelacodigo) & " order by " & identificador_sql(wc_campocodigo) & " desc"

        Dim c_transacao As SqlClient.SqlTransaction

        ' Opening and beginning the transaction are guarded apart from execution, so a connection
        ' failure returns a fixed message before anything has run.
        Try
            abrir_cnSQL(c_cn)
            c_transacao = c_cn.BeginTransaction
            'associar os comandos a transação
            c_cmdSQL.Transaction = c_transacao
            c_cmdConsulta.Transaction = c_transacao
        Catch ex As Exception
            fechar_cn(c_cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            Dim wc_tabela_insert As String = ""
            Dim nn As Integer
            Dim wc_campos As String = ""
            Dim wc_parametros As String = ""

            'Executar os comandos SQL que foram montados nas linhas do controle
            For j = 0 To tbTabelas.Rows.Count - 1

                With tbTabelas.Rows(j)

                    ' One command object is reused for every statement, so parameters left from
                    ' the previous table must be cleared.
                    c_cmdSQL.Parameters.Clear()

                    ' An unknown command sets the error flag and leaves the table loop, which
                    ' leads to a rollback of statements already run.
                    Select Case .Item("comando")
                        Case "insert"
                            wc_tabela_insert = "insert into " & identificador_sql(CStr(.Item("tabela"))) & " "

                        Case "update"
                            wc_tabela_insert = "update " & identificador_sql(CStr(.Item("tabela"))) & " set "

                        Case "delete"
                            wc_tabela_insert = "delete from " & identificador_sql(CStr(.Item("tabela"))) & " "

                        Case Else
                            wl_errodigitacao = True
                            Exit For
                    End Select


                    ' nn tells whether the first column of this statement has been written, which
                    ' decides between the opening text and a leading comma.
                    nn = 0

                    'coloca os parametros para a alterar/incluir os valores
                    For n = 0 To tbCampos.Rows.Count - 1

                        ' Parameter names use the index n within tbCampos, not the position within
                        ' the statement. For example, fields 0 and 3 of one table become @p0 and
                        ' @p3, so names stay unique.
                        If .Item("tabela") = tbCampos.Rows(n)("tabela") Then

                            Select Case .Item("comando")
                                Case "insert"
                                    If nn = 0 Then
                                        wc_campos = "(" & identificador_sql(CStr(tbCampos.Rows(n)("campo")))
                                        wc_parametros = "(@p" & n
                                        nn = 1
                                    Else
                                        wc_campos = wc_campos & "," & identificador_sql(CStr(tbCampos.Rows(n)("campo")))
                                        wc_parametros = wc_parametros & ",@p" & n
                                    End If

                                Case "update"
                                    If nn = 0 Then
                                        wc_tabela_insert = wc_tabela_insert & " " & identificador_sql(CStr(tbCampos.Rows(n)("campo"))) & "=@p" & n
                                        nn = 1
                                    Else
                                        wc_tabela_insert = wc_tabela_insert & "," & identificador_sql(CStr(tbCampos.Rows(n)("campo"))) & "=@p" & n
                                    End If
                                ' Delete builds no column list; the rows it removes are limited
                                ' only by the where clause added below.
                                Case "delete"

                            End Select


                            ' tipo chooses both the SqlDbType and the value column read from the
                            ' field row. Any other type flags a typing error.
                            Select Case tbCampos.Rows(n)("tipo")
                                Case "Int"
                                    c_cmdSQL.Parameters.Add("p" & n, SqlDbType.Int)
                                    c_cmdSQL.Parameters("p" & n).Value = tbCampos.Rows(n)("vlint")

                                Case "Date"
                                    c_cmdSQL.Parameters.Add("p" & n, SqlDbType.Date)
                                    ' The marker "DATASISTEMA" replaces the stored date with
                                    ' today's date.
                                    If tbCampos.Rows(n)("vlstring") = "DATASISTEMA" Then
                                        c_cmdSQL.Parameters("p" & n).Value = Today
                                    Else

                                        c_cmdSQL.Parameters("p" & n).Value = tbCampos.Rows(n)("vldate")

                                    End If


                                Case "String"
                                    c_cmdSQL.Parameters.Add("p" & n, SqlDbType.VarChar)
                                    c_cmdSQL.Parameters("p" & n).Value = tbCampos.Rows(n)("vlstring")

                                Case "Decimal"
                                    c_cmdSQL.Parameters.Add("p" & n, SqlDbType.Decimal)
                                    c_cmdSQL.Parameters("p" & n).Value = tbCampos.Rows(n)("vldecimal")
                                Case "Bit"
                                    c_cmdSQL.Parameters.Add("p" & n, SqlDbType.Bit)
                                    c_cmdSQL.Parameters("p" & n).Value = tbCampos.Rows(n)("vlbit")

                                Case "Time"
                                    c_cmdSQL.Parameters.Add("p" & n, SqlDbType.Time)
                                    ' "HORASISTEMA" uses the time captured when the call began;
                                    ' any other text in vlstring is passed as the time value.
                                    If tbCampos.Rows(n)("vlstring") = "HORASISTEMA" Then
                                        c_cmdSQL.Parameters("p" & n).Value = wc_horaagora
                                    Else
                                        c_cmdSQL.Parameters("p" & n).Value = tbCampos.Rows(n)("vlstring")
                                    End If

                                Case Else
                                    wl_errodigitacao = True
                                    ' This leaves only the field loop; the check that follows also
                                    ' leaves the table loop before this statement is executed.
                                    Exit For
                            End Select


                        End If

                    Next

                    If wl_errodigitacao Then Exit For


                    ' The filter is always equality on one column against the integer vlwhere. If
                    ' where is empty, an update or delete reaches every row of the table.
                    If .Item("where") <> "" Then
                        wc_tabela_insert = wc_tabela_insert & " where " & identificador_sql(CStr(.Item("where"))) & "=@pwhere"
                        c_cmdSQL.Parameters.Add("pwhere", SqlDbType.Int)
                        c_cmdSQL.Parameters("pwhere").Value = .Item("vlwhere")
                    End If

                    ' Closes both lists, giving for example "insert into [t] ([a],[b]) values
                    ' (@p0,@p1)".
                    If .Item("comando") = "insert" Then
                        wc_campos = wc_campos & ")"
                        wc_parametros = wc_parametros & ")"
                        wc_tabela_insert = wc_tabela_insert & wc_campos & " values " & wc_parametros

                    End If

                    c_cmdSQL.CommandText = wc_tabela_insert
                    ' Statements run in tbTabelas order under one transaction, so a later
                    ' statement sees the effects of earlier ones.
                    c_cmdSQL.ExecuteNonQuery()

                End With
            Next

            If wl_errodigitacao Then
                'cancela as alterações já executadas
                c_transacao.Rollback()
                fechar_cn(c_cn)
                tbRetorno.Rows(0)("mensagem") = "ERRO DE DIGITAÇÃO DE COMANDO"
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
            Else
                ' An empty wc_tabelacodigo leaves the code at 0. Otherwise the key query runs
                ' before commit; a key table with no rows gives 0, because ExecuteScalar returns
                ' Nothing and CInt turns it into 0.
                If wc_tabelacodigo <> "" Then
                    If wc_tabelacodigo = "VOLTARCHAVE" Then
                        wn_voltar_chave_atualizar = wn_voltarchave
                    Else
                        wn_voltar_chave_atualizar = CInt(c_cmdConsulta.ExecuteScalar)
                    End If
                End If
                'confirma as alterações
                c_transacao.Commit()

                fechar_cn(c_cn)
                tbRetorno.Rows(0)("mensagem") = ""
                tbRetorno.Rows(0)("vf") = True
                tbRetorno.Rows(0)("codigo") = wn_voltar_chave_atualizar
            End If


        Catch ex As Exception
            'qualquer erro, cancela as alterações
            Try
                ' Rollback is in its own Try because the transaction or connection may already be
                ' unusable. If it fails, a generic connection message replaces the original error
                ' text.
                c_transacao.Rollback()
                fechar_cn(c_cn)
                tbRetorno.Rows(0)("mensagem") = ex.Message
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
            Catch ex1 As Exception
                fechar_cn(c_cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
            End Try
        End Try

        Return tbRetorno
    End Function

    ''' <summary>
    ''' Splits the name on dots and wraps each part in brackets, doubling any "]". For example,
    ''' "dbo.pedido" gives "[dbo].[pedido]" and "a]b" gives "[a]]b]". A single name that itself
    ''' contains a dot cannot be expressed.
    ''' </summary>
    Private Function identificador_sql(wc_nome As String) As String
        Dim partes() As String = wc_nome.Split("."c)
        For i As Integer = 0 To partes.Length - 1
            partes(i) = "[" & partes(i).Replace("]", "]]") & "]"
        Next
        Return String.Join(".", partes)
    End Function


End Module
End Namespace
