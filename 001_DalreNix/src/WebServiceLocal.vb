Imports RestSharp
Imports Newtonsoft.Json
Namespace DalreNix
Partial Module WebServiceLocal
    ''' <summary>
    ''' Returns a one-row table whose "ok" column says whether the server answered and whose "data"
    ''' column holds the server's current date and time. The row starts as ok False with the local
    ''' Today, so a failed query still yields a row carrying the local date.
    ''' </summary>
    Public Function web_pegar_data_servidor(ByVal wn_registro As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")
        tb.Columns.Add("ok", GetType(Boolean))
        tb.Columns.Add("data", GetType(Date))

        ' The row is added before the query runs, so the Catch block only has to reset "ok" and
        ' never finds an empty table.
        tb.Rows.Add()
        tb.Rows(0)("ok") = False
        tb.Rows(0)("data") = Today
        Dim wdata As Date

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "select getdate()"
        Try
            Call abrir_cnSQL(cn)
            ' ExecuteScalar returns an Object and is converted implicitly to Date here. A
            ' conversion error lands in the Catch like a connection error does.
            wdata = cm.ExecuteScalar

            Call fechar_cn(cn)
            tb.Rows(0)("ok") = True
            tb.Rows(0)("data") = wdata
        Catch ex As Exception
            ' On failure the "data" column keeps the local Today set above, so callers must check
            ' "ok" before trusting the date.
            Call fechar_cn(cn)
            tb.Rows(0)("ok") = False
        End Try

        Return tb
    End Function
    ''' <summary>
    ''' Each row of tbTabelas describes one query, and its result is filled into a table of ds named
    ''' by that row's "tbretorno". Any exception clears every table in ds, so the caller gets either
    ''' all results or an empty DataSet.
    ''' </summary>
    Public Function web_carrega_lista_tabelas_web(ByVal wn_registro As Integer, ByVal tbTabelas As DataTable) As DataSet
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim ds As New DataSet
        Dim da As SqlClient.SqlDataAdapter
        Dim cont As Integer
        Dim vorder As String = ""
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        Try
            With tbTabelas

                For cont = 0 To tbTabelas.Rows.Count - 1
                    'tbRetorno, campos, tbselect, tborder, campochave, campochavestring, valorchave, valorchavestring
                    With tbTabelas.Rows(cont)
                        ' The Fill below targets ds.Tables(.Item("tbretorno")), so this call has
                        ' to put a table of that name into ds first, or Fill receives Nothing and
                        ' the Catch clears ds.
                        Call criar_tabela(.Item("tbretorno"), ds, True)
                        ' One command object serves every row, so the previous row's parameters
                        ' must be removed before the new ones are added.
                        cm.Parameters.Clear()
                        ' An empty "tborder" means no ORDER BY clause at all.
                        If .Item("tborder") = "" Then
                            vorder = ""
                        Else
                            vorder = " order by " & .Item("tborder")
                        End If

                        ' Filters are chosen in this order: a string key, then no key, then one
                        ' integer key, then two integer keys. For example, with "campochavestring"
                        ' empty, "campochave" = "codigo" and "campochave2" empty, the query is
                        ' "select <campos> from <tbselect> where codigo=@pcodigo".
                        If .Item("campochavestring") <> "" Then
                            Dim nomeparametro As String
                            ' When the key name contains a dot, the parameter name comes from
                            ' conteudo_linha_apostexto instead of the raw key text.
                            If verificar_texto_existe_string(.Item("campochavestring"), ".") Then
                                nomeparametro = conteudo_linha_apostexto(.Item("campochavestring"), ".")
                            Else
                                nomeparametro = .Item("campochavestring")
                            End If
                            cm.CommandText = "select " & .Item("campos") & " from " & .Item("tbselect") & " where " & .Item("campochavestring") & "=@p" &
                                                        nomeparametro & vorder
                            ' The string key is bound as VarChar from "valorchavestring".
                            cm.Parameters.Add("p" & nomeparametro, SqlDbType.VarChar)
                            cm.Parameters("p" & nomeparametro).Value = .Item("valorchavestring")

                        ElseIf .Item("campochave") = "" Then
                            cm.CommandText = "select " & .Item("campos") & " from " & .Item("tbselect") & vorder
                        Else
                            If .Item("campochave2") = "" Then
                                Dim nomeparametro As String
                                If verificar_texto_existe_string(.Item("campochave"), ".") Then
                                    nomeparametro = conteudo_linha_apostexto(.Item("campochave"), ".")
                                Else
                                    nomeparametro = .Item("campochave")
                                End If


                                cm.CommandText = "select " & .Item("campos") & " from " & .Item("tbselect") & " where " & .Item("campochave") & "=@p" &
                                                            nomeparametro & vorder
                                ' The single numeric key is bound as Int, so "valorchave" must
                                ' convert to an integer or the Fill fails.
                                cm.Parameters.Add("p" & nomeparametro, SqlDbType.Int)
                                cm.Parameters("p" & nomeparametro).Value = .Item("valorchave")
                            Else
                                Dim nomeparametro As String
                                Dim nomeparametro2 As String

                                If verificar_texto_existe_string(.Item("campochave"), ".") Then
                                    nomeparametro = conteudo_linha_apostexto(.Item("campochave"), ".")
                                Else
                                    nomeparametro = .Item("campochave")
                                End If
                                If verificar_texto_existe_string(.Item("campochave2"), ".") Then
                                    nomeparametro2 = conteudo_linha_apostexto(.Item("campochave2"), ".")
                                Else
                                    nomeparametro2 = .Item("campochave2")
                                End If
                                ' Both keys are combined with AND, each bound to its own Int
                                ' parameter taken from "valorchave" and "valorchave2".
                                cm.CommandText = "select " & .Item("campos") & " from " & .Item("tbselect") & " where " & .Item("campochave") & "=@p" &
                                                            nomeparametro & " and " & .Item("campochave2") & "=@p" & nomeparametro2 & vorder
                                cm.Parameters.Add("p" & nomeparametro, SqlDbType.Int)
                                cm.Parameters.Add("p" & nomeparametro2, SqlDbType.Int)
                                cm.Parameters("p" & nomeparametro).Value = .Item("valorchave")
                                cm.Parameters("p" & nomeparametro2).Value = .Item("valorchave2")
                            End If

                        End If

                        ' The connection is never opened explicitly in this method; Fill opens a
                        ' closed connection itself and closes it again afterwards.
                        da = New SqlClient.SqlDataAdapter(cm)
                        da.Fill(ds.Tables(.Item("tbretorno")))

                    End With
                Next
            End With
        Catch ex As Exception
            ds.Tables.Clear()
        End Try

        Return ds
    End Function
    ''' <summary>
    ''' Selects every column of wc_nometabela where wc_campo equals wn_valor, ordered by wc_ordem.
    ''' Because " order by " is always appended, an empty wc_ordem produces invalid SQL, and that
    ''' error ends in the Catch.
    ''' </summary>
    Public Function web_carrega_cadastro_padrao_int(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wn_valor As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "select * from " & wc_nometabela & " where " & wc_campo & "=@pvalor order by " & wc_ordem
        cm.Parameters.Add("pvalor", SqlDbType.Int)
        cm.Parameters("pvalor").Value = wn_valor
        Try

            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            ' Clearing the columns on error lets callers detect failure through a table with no
            ' columns.
            tb.Columns.Clear()
        End Try
        Return tb
    End Function
    ''' <summary>
    ''' Compares the server date with the given day, month and year. It returns 1 when they match, 0
    ''' when they differ, and 2 when the connection or the query fails.
    ''' </summary>
    Public Function data_igual_servidor(ByVal wn_registro As Integer, ByVal wn_dia2 As Integer, ByVal wn_mes2 As Integer, ByVal wn_ano2 As Integer) As Integer
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim wdata As Date
        Dim wdia, wmes, wano As Integer

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "select getdate()"
        Dim trans As SqlClient.SqlTransaction
        Try
            Call abrir_cnSQL(cn)
            ' If opening the connection or starting the transaction throws, the function exits
            ' with 2, so the second Try never runs with trans unassigned.
            trans = cn.BeginTransaction
            cm.Transaction = trans
        Catch ex As Exception
            Call fechar_cn(cn)
            data_igual_servidor = 2 'conexao
            Exit Function
        End Try

        Try
            wdata = cm.ExecuteScalar
            trans.Commit()
            Call fechar_cn(cn)
            ' Only the date parts are compared, so the time of day is ignored. For example,
            ' wn_dia2 = 5 and wn_mes2 = 3 against a server date with day 5 and month 4 gives 0.
            wdia = wdata.Day
            wmes = wdata.Month
            wano = wdata.Year
            If wdia = wn_dia2 And wmes = wn_mes2 And wano = wn_ano2 Then
                data_igual_servidor = 1
            Else
                data_igual_servidor = 0 'divergente
            End If

        Catch ex As Exception
            ' The rollback undoes the transaction opened above before the connection is closed.
            trans.Rollback()
            Call fechar_cn(cn)
            data_igual_servidor = 2
        End Try
    End Function
    ''' <summary>
    ''' Loads the codigo, precovenda and precoparcelado columns of every modelo_cor row, with no
    ''' filter or order, into a table named "modelo_cor".
    ''' </summary>
    Public Function carregar_todos_precos(ByVal wn_registro As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("modelo_cor")
        Dim da As SqlClient.SqlDataAdapter
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "select codigo,precovenda,precoparcelado from modelo_cor"

        Try

            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            ' As in the other loaders, a failure returns a table with no columns.
            tb.Columns.Clear()
        End Try
        Return tb
    End Function
    ''' <summary>
    ''' Loads the chosen columns of a table with no filter, ordered by one or two columns. wc_ordem1
    ''' is always placed after ORDER BY, so it must not be empty.
    ''' </summary>
    Public Function web_carrega_cadastro_padrao_campos(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem1 As String, ByVal wc_ordem2 As String) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' With wc_ordem1 = "nome" and wc_ordem2 = "codigo", the query ends in " order by
        ' nome,codigo"; with wc_ordem2 empty it ends in " order by nome".
        If wc_ordem2 = "" Then
            cm.CommandText = "select " & wc_campos & " from " & wc_nometabela & " order by " & wc_ordem1
        Else
            cm.CommandText = "select " & wc_campos & " from " & wc_nometabela & " order by " & wc_ordem1 & "," & wc_ordem2
        End If
        Try

            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            tb.Columns.Clear()
        End Try
        Return tb
    End Function
    ''' <summary>
    ''' Like web_carrega_cadastro_padrao_int, but with a chosen column list and both order columns
    ''' optional.
    ''' </summary>
    Public Function carrega_cadastro_padrao_int_2order(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem As String, ByVal wc_ordem2 As String, ByVal wc_campo As String, ByVal wn_valor As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New DataTable("retorno")
        Dim da As SqlClient.SqlDataAdapter
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' Each part gets its prefix only when it is non-empty. "nome" and "codigo" become " order
        ' by nome" and ",codigo". A non-empty wc_ordem2 with an empty wc_ordem leaves a bare
        ' ",codigo" after the filter, which makes the SQL invalid and ends in the Catch.
        If wc_ordem <> "" Then wc_ordem = " order by " & wc_ordem
        If wc_ordem2 <> "" Then wc_ordem2 = "," & wc_ordem2
        cm.CommandText = "select " & wc_campos & " from " & wc_nometabela & " where " & wc_campo & "=@pvalor " & wc_ordem & wc_ordem2
        cm.Parameters.Add("pvalor", SqlDbType.Int)
        cm.Parameters("pvalor").Value = wn_valor
        Try

            da = New SqlClient.SqlDataAdapter(cm)
            da.Fill(tb)
        Catch ex As Exception
            tb.Columns.Clear()
        End Try
        Return tb
    End Function

End Module
End Namespace
