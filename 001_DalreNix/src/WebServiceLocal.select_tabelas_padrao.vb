Imports System.Data.SqlClient
Imports Newtonsoft.Json.Linq
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Text.RegularExpressions
Imports System.Drawing.Imaging
Imports Newtonsoft.Json
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Security.Cryptography
Imports DalreNix.StringCryptography
Imports System.ServiceProcess
Imports DevExpress.XtraPrinting.BarCode
Imports System.Security.Policy

Namespace DalreNix
Partial Module WebServiceLocal

#Region "PADRAO"

    ''' <summary>
    ''' Runs one SELECT for each row of tbTabelas and returns every result as its own table in a
    ''' DataSet. Each query is assembled from the rows of tbCampos, tbJoin, tbWhere, tbGroup and
    ''' tbOrder whose tabela value equals that row's tabela. Only the WHERE values and the TOP count
    ''' are passed as SQL parameters. Field lists, join text, operators and group or order
    ''' expressions are concatenated into the SQL text exactly as given.
    ''' </summary>
    Public Function select_tabelas_padrao(wn_registro As Integer,
                                            tbTabelas As DataTable,
                                            tbCampos As DataTable,
                                            tbWhere As DataTable,
                                            tbJoin As DataTable,
                                            tbOrder As DataTable,
                                            tbGroup As DataTable) As DataSet


        Dim cn As New SqlConnection
        Dim wstring As String = ""
        Dim wtext As String = ""
        Dim i As Integer
        Dim e As Integer
        Dim wcampos As Integer = 0
        Dim wsair As Boolean = False
        Dim rsretorno As New DataSet

        ' The connection string is chosen by wn_registro. The connection is never opened here;
        ' SqlDataAdapter.Fill opens a closed connection for the call and closes it again
        ' afterwards.
        cn.ConnectionString = WebServiceLocal.string_conexao(wn_registro)
        ' Rejects requests in which any clause row names a table absent from tbTabelas. The caller
        ' then gets an empty DataSet instead of an exception.
        If verificar_integridade_tabelas_padrao(tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup) = False Then
            Return rsretorno
        End If

        Dim rsr As SqlDataAdapter

        ' The result tables are prepared before any query runs. Fill later looks them up in
        ' rsretorno.Tables by the same tabelaretorno name, so this loop must come first.
        For Each rw As DataRow In tbTabelas.Rows
            Call criar_tabela(rw!tabelaretorno, rsretorno, True)
        Next


        ' A single command object is reused for every table, and only its text and parameters
        ' change per query.
        Dim selectCommand As New SqlCommand

        selectCommand.Connection = cn
        Try

            For Each rwtabelas As DataRow In tbTabelas.Rows
                selectCommand.Parameters.Clear() ' limpa parametros da 1a tabela para as proximas

                ' An ntop of 0 means no row limit. Any other value is sent as the @ptop parameter,
                ' giving for example "select top (@ptop) " with ptop = 10.
                If rwtabelas!ntop = 0 Then
                    wtext = "select "
                Else
                    wtext = "select top (@ptop) "
                    selectCommand.Parameters.Add("ptop", SqlDbType.Int)
                    selectCommand.Parameters("ptop").Value = rwtabelas!ntop
                End If

                wcampos = 0
                ' Only fields whose tabela matches are joined with commas. wcampos marks whether
                ' the first field is already written, so the first gets a leading space and the
                ' rest a comma. With no matching fields the text reads "select  from ...".
                For i = 0 To tbCampos.Rows.Count - 1 ' campos da consulta

                    If rwtabelas!tabela = tbCampos.Rows(i)!tabela Then
                        If wcampos = 0 Then
                            wtext &= " " & tbCampos.Rows(i)!campo
                            wcampos = 1
                        Else
                            wtext &= "," & tbCampos.Rows(i)!campo
                        End If

                    End If

                Next


                ' Clauses are appended in the order SQL requires: field list, from, joins, where,
                ' group by, then order by. Moving any of these loops would produce invalid SQL.
                wtext &= " from " & rwtabelas!tabela & " "

                ' Join rows are appended verbatim in their row order, so each textojoin must
                ' already hold a complete JOIN ... ON ... fragment.
                For i = 0 To tbJoin.Rows.Count - 1

                    If rwtabelas!tabela = tbJoin.Rows(i)!tabela Then
                        wtext &= " " & tbJoin.Rows(i)!textojoin
                    End If

                Next

                ' wcampos is reset so that the first matching condition gets the "where" keyword
                ' and each later one gets "and". Conditions are never combined with OR.
                wcampos = 0

                For i = 0 To tbWhere.Rows.Count - 1

                    If rwtabelas!tabela = tbWhere.Rows(i)!tabela Then
                        If wcampos = 0 Then
                            wtext &= " where "
                            ' The placeholder name is "@p" plus nomecampopadrao applied to the
                            ' field text with the row index appended. For example, a row at index
                            ' 0 with campo "id", sinal ">" and tipo "Int" yields " where
                            ' id>@pid0". The index keeps two conditions on the same field from
                            ' sharing a name.
                            wtext &= " " & tbWhere.Rows(i)!campo & tbWhere.Rows(i)!sinal & "@p" & nomecampopadrao((tbWhere.Rows(i)!campo & i))
                            wcampos = 1
                        Else
                            wtext &= " and " & tbWhere.Rows(i)!campo & tbWhere.Rows(i)!sinal & "@p" & nomecampopadrao((tbWhere.Rows(i)!campo & i))
                        End If

                        ' tipo chooses the SqlDbType and the value column read from the row:
                        ' vlint, vldate, vlstring, vldecimal or vlbit. The match is case-sensitive
                        ' against the exact strings shown.
                        Select Case tbWhere.Rows(i)!tipo
                            Case "Int"
                                selectCommand.Parameters.Add("p" & nomecampopadrao((tbWhere.Rows(i)!campo & i)), SqlDbType.Int)
                                selectCommand.Parameters("p" & nomecampopadrao(tbWhere.Rows(i)!campo) & i).Value = tbWhere.Rows(i)!vlint

                            Case "Date"
                                selectCommand.Parameters.Add("p" & nomecampopadrao((tbWhere.Rows(i)!campo & i)), SqlDbType.Date)
                                selectCommand.Parameters("p" & nomecampopadrao(tbWhere.Rows(i)!campo) & i).Value = tbWhere.Rows(i)!vldate

                            Case "String"
                                selectCommand.Parameters.Add("p" & nomecampopadrao((tbWhere.Rows(i)!campo & i)), SqlDbType.VarChar)
                                selectCommand.Parameters("p" & nomecampopadrao(tbWhere.Rows(i)!campo) & i).Value = tbWhere.Rows(i)!vlstring

                            Case "Decimal"
                                selectCommand.Parameters.Add("p" & nomecampopadrao((tbWhere.Rows(i)!campo & i)), SqlDbType.Decimal)
                                selectCommand.Parameters("p" & nomecampopadrao(tbWhere.Rows(i)!campo) & i).Value = tbWhere.Rows(i)!vldecimal

                            Case "Bit"
                                selectCommand.Parameters.Add("p" & nomecampopadrao((tbWhere.Rows(i)!campo & i)), SqlDbType.Bit)
                                selectCommand.Parameters("p" & nomecampopadrao(tbWhere.Rows(i)!campo) & i).Value = tbWhere.Rows(i)!vlbit

                            Case "Time"
                                selectCommand.Parameters.Add("p" & nomecampopadrao((tbWhere.Rows(i)!campo & i)), SqlDbType.Time)
                                ' Time conditions take their value from vlstring rather than from
                                ' a dedicated column.
                                selectCommand.Parameters("p" & nomecampopadrao(tbWhere.Rows(i)!campo) & i).Value = tbWhere.Rows(i)!vlstring


                            ' An unrecognised tipo stops the condition loop at once. The flag
                            ' below then also ends the table loop.
                            Case Else
                                wsair = True
                                Exit For


                        End Select

                    End If
                Next

                ' Leaving here skips this table's query and all later ones. Tables filled by
                ' earlier iterations stay in the result; the rest remain as created before the
                ' loop.
                If wsair = True Then
                    Exit For
                End If


                wcampos = 0
                ' Group-by fields for this table are comma-joined after the where clause, and the
                ' keyword is written only once.
                For i = 0 To tbGroup.Rows.Count - 1

                    If rwtabelas!tabela = tbGroup.Rows(i)!tabela Then
                        If wcampos = 0 Then
                            wtext &= " group by "
                            wtext &= " " & tbGroup.Rows(i)!campo
                            wcampos = 1
                        Else
                            wtext &= "," & tbGroup.Rows(i)!campo
                        End If
                    End If
                Next

                wcampos = 0
                ' Order-by fields are appended last, so a campo value may carry its own "desc"
                ' suffix.
                For i = 0 To tbOrder.Rows.Count - 1

                    If rwtabelas!tabela = tbOrder.Rows(i)!tabela Then
                        If wcampos = 0 Then
                            wtext &= " order by "
                            wtext &= " " & tbOrder.Rows(i)!campo
                            wcampos = 1
                        Else
                            wtext &= "," & tbOrder.Rows(i)!campo
                        End If
                    End If
                Next

                selectCommand.CommandText = wtext

                rsr = New SqlDataAdapter(selectCommand)


                ' Each table's rows go into the result table named by its tabelaretorno value, not
                ' into one named after the queried table.
                rsr.Fill(rsretorno.Tables(rwtabelas!tabelaretorno))

            Next
        Catch ex As Exception
            ' Any failure, whether SQL, connection or conversion, removes every table from the
            ' DataSet. Callers therefore cannot tell an error from an empty result, and no
            ' exception reaches them.
            rsretorno.Tables.Clear()
        End Try

        Return rsretorno


    End Function

    ''' <summary>
    ''' Builds the same per-table queries as select_tabelas_padrao, but fills all of them into one
    ''' DataTable named "retorno". Rows from later tables are appended after earlier ones. No
    ''' tabelaretorno column is read, and nothing is created before the loop.
    ''' </summary>
    Public Function select_tabelas_padrao_unica(wn_registro As Integer,
                                            tbTabelas As DataTable,
                                            tbCampos As DataTable,
                                            tbWhere As DataTable,
                                            tbJoin As DataTable,
                                            tbOrder As DataTable,
                                            tbGroup As DataTable) As DataTable

        Dim cn As New SqlConnection
        Dim wstring As String = ""
        Dim wtext As String = ""
        Dim i As Integer
        Dim e As Integer
        Dim wcampos As Integer = 0
        Dim wsair As Boolean = False
        Dim rsretorno As New DataTable("retorno")

        cn.ConnectionString = WebServiceLocal.string_conexao(wn_registro)
        If verificar_integridade_tabelas_padrao(tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup) = False Then
            Return rsretorno
        End If

        Dim rsr As SqlDataAdapter


        Dim selectCommand As New SqlCommand

        selectCommand.Connection = cn
        Try

            ' Indexes tbTabelas by i and the clause tables by e, unlike the For Each and i pairing
            ' above. Parameter names therefore carry e as their suffix.
            For i = 0 To tbTabelas.Rows.Count - 1
                selectCommand.Parameters.Clear() ' limpa parametros da 1a tabela para as proximas

                If tbTabelas.Rows(i)!ntop = 0 Then
                    wtext = "select "
                Else

                    wtext = "select top (@ptop) "
                    selectCommand.Parameters.Add("ptop", SqlDbType.Int)
                    ' The same ntop rule applies: 0 means unlimited, and any other value limits
                    ' the rows through @ptop.
                    selectCommand.Parameters("ptop").Value = tbTabelas.Rows(i)!ntop


                End If

                wcampos = 0
                For e = 0 To tbCampos.Rows.Count - 1 ' campos da consulta

                    If tbTabelas.Rows(i)!tabela = tbCampos.Rows(e)!tabela Then
                        If wcampos = 0 Then
                            wtext &= " " & tbCampos.Rows(e)!campo
                            wcampos = 1
                        Else
                            wtext &= "," & tbCampos.Rows(e)!campo
                        End If

                    End If

                Next


                wtext &= " from " & tbTabelas.Rows(i)!tabela & " "

                For e = 0 To tbJoin.Rows.Count - 1

                    If tbTabelas.Rows(i)!tabela = tbJoin.Rows(e)!tabela Then
                        wtext &= " " & tbJoin.Rows(e)!textojoin
                    End If

                Next

                wcampos = 0

                For e = 0 To tbWhere.Rows.Count - 1

                    If tbTabelas.Rows(i)!tabela = tbWhere.Rows(e)!tabela Then
                        If wcampos = 0 Then
                            wtext &= " where "
                            ' Same naming scheme as above. A condition at clause row index 3 on
                            ' "valor" becomes "@pvalor3".
                            wtext &= " " & tbWhere.Rows(e)!campo & tbWhere.Rows(e)!sinal & "@p" & nomecampopadrao((tbWhere.Rows(e)!campo & e))
                            wcampos = 1
                        Else
                            wtext &= " and " & tbWhere.Rows(e)!campo & tbWhere.Rows(e)!sinal & "@p" & nomecampopadrao((tbWhere.Rows(e)!campo & e))
                        End If

                        Select Case tbWhere.Rows(e)!tipo
                            Case "Int"
                                selectCommand.Parameters.Add("p" & nomecampopadrao((tbWhere.Rows(e)!campo & e)), SqlDbType.Int)
                                selectCommand.Parameters("p" & nomecampopadrao(tbWhere.Rows(e)!campo) & e).Value = tbWhere.Rows(e)!vlint

                            Case "Date"
                                selectCommand.Parameters.Add("p" & nomecampopadrao((tbWhere.Rows(e)!campo & e)), SqlDbType.Date)
                                selectCommand.Parameters("p" & nomecampopadrao(tbWhere.Rows(e)!campo) & e).Value = tbWhere.Rows(e)!vldate

                            Case "String"
                                selectCommand.Parameters.Add("p" & nomecampopadrao((tbWhere.Rows(e)!campo & e)), SqlDbType.VarChar)
                                selectCommand.Parameters("p" & nomecampopadrao(tbWhere.Rows(e)!campo) & e).Value = tbWhere.Rows(e)!vlstring

                            Case "Decimal"
                                selectCommand.Parameters.Add("p" & nomecampopadrao((tbWhere.Rows(e)!campo & e)), SqlDbType.Decimal)
                                selectCommand.Parameters("p" & nomecampopadrao(tbWhere.Rows(e)!campo) & e).Value = tbWhere.Rows(e)!vldecimal

                            Case "Bit"
                                selectCommand.Parameters.Add("p" & nomecampopadrao((tbWhere.Rows(e)!campo & e)), SqlDbType.Bit)
                                selectCommand.Parameters("p" & nomecampopadrao(tbWhere.Rows(e)!campo) & e).Value = tbWhere.Rows(e)!vlbit

                            Case "Time"
                                selectCommand.Parameters.Add("p" & nomecampopadrao((tbWhere.Rows(e)!campo & e)), SqlDbType.Time)
                                selectCommand.Parameters("p" & nomecampopadrao(tbWhere.Rows(e)!campo) & e).Value = tbWhere.Rows(e)!vlstring


                            ' An unknown tipo ends processing exactly as in select_tabelas_padrao.
                            ' Rows filled by earlier tables stay in rsretorno.
                            Case Else
                                wsair = True
                                Exit For


                        End Select

                    End If
                Next

                If wsair = True Then
                    Exit For
                End If


                wcampos = 0
                For e = 0 To tbGroup.Rows.Count - 1

                    If tbTabelas.Rows(i)!tabela = tbGroup.Rows(e)!tabela Then
                        If wcampos = 0 Then
                            wtext &= " group by "
                            wtext &= " " & tbGroup.Rows(e)!campo
                            wcampos = 1
                        Else
                            wtext &= "," & tbGroup.Rows(e)!campo
                        End If
                    End If
                Next

                wcampos = 0
                For e = 0 To tbOrder.Rows.Count - 1

                    If tbTabelas.Rows(i)!tabela = tbOrder.Rows(e)!tabela Then
                        If wcampos = 0 Then
                            wtext &= " order by "
                            wtext &= " " & tbOrder.Rows(e)!campo
                            wcampos = 1
                        Else
                            wtext &= "," & tbOrder.Rows(e)!campo
                        End If
                    End If
                Next

                selectCommand.CommandText = wtext
                ' Allows each query up to 600 seconds before SqlClient raises a timeout. That
                ' timeout lands in the Catch below.
                selectCommand.CommandTimeout = 600

                rsr = New SqlDataAdapter(selectCommand)


                ' Fill adds any columns the table lacks, so queries with different field lists
                ' widen the shared table. Rows from one query then hold DBNull in columns that
                ' only another query returned.
                rsr.Fill(rsretorno)

            Next
        Catch ex As Exception
            ' On failure only the columns are cleared, and the same DataTable object is returned.
            rsretorno.Columns.Clear()
        End Try

        Return rsretorno


    End Function

    ''' <summary>
    ''' Returns the text unchanged when it contains no ".". Otherwise it returns the result of
    ''' conteudo_linha_apostexto split on ".". Both select functions pass its result into parameter
    ''' names.
    ''' </summary>
    Public Function nomecampopadrao(wc_texto As String) As String

        If InStr(wc_texto, ".") = 0 Then
        Else
            wc_texto = conteudo_linha_apostexto(wc_texto, ".")
        End If

        Return wc_texto
    End Function

    ''' <summary>
    ''' Returns True only when every row of tbCampos, tbWhere, tbJoin, tbOrder and tbGroup names, in
    ''' its tabela column, a table that appears in tbTabelas. Empty clause tables pass. If tbTabelas
    ''' is empty, any clause row at all makes it fail.
    ''' </summary>
    Public Function verificar_integridade_tabelas_padrao(tbTabelas As DataTable,
                                                         tbCampos As DataTable,
                                                         tbWhere As DataTable,
                                                         tbJoin As DataTable,
                                                         tbOrder As DataTable,
                                                         tbGroup As DataTable) As Boolean

        Dim i As Integer
        Dim e As Integer
        Dim wexiste_tabela As Boolean

        ' Each check is a linear scan of tbTabelas, so the cost grows with clause rows times
        ' tables. The first orphan row returns False without checking the remaining tables.
        For i = 0 To tbCampos.Rows.Count - 1
            wexiste_tabela = False
            For e = 0 To tbTabelas.Rows.Count - 1

                If tbCampos.Rows(i)!tabela = tbTabelas.Rows(e)!tabela Then
                    wexiste_tabela = True
                    Exit For
                End If
            Next

            If wexiste_tabela = False Then
                Return False
            End If
        Next

        For i = 0 To tbWhere.Rows.Count - 1
            wexiste_tabela = False
            For e = 0 To tbTabelas.Rows.Count - 1

                If tbWhere.Rows(i)!tabela = tbTabelas.Rows(e)!tabela Then
                    wexiste_tabela = True
                    Exit For
                End If
            Next

            If wexiste_tabela = False Then
                Return False
            End If
        Next

        For i = 0 To tbJoin.Rows.Count - 1
            wexiste_tabela = False
            For e = 0 To tbTabelas.Rows.Count - 1

                If tbJoin.Rows(i)!tabela = tbTabelas.Rows(e)!tabela Then
                    wexiste_tabela = True
                    Exit For
                End If
            Next

            If wexiste_tabela = False Then
                Return False
            End If
        Next

        For i = 0 To tbOrder.Rows.Count - 1
            wexiste_tabela = False
            For e = 0 To tbTabelas.Rows.Count - 1

                If tbOrder.Rows(i)!tabela = tbTabelas.Rows(e)!tabela Then
                    wexiste_tabela = True
                    Exit For
                End If
            Next

            If wexiste_tabela = False Then
                Return False
            End If
        Next

        For i = 0 To tbGroup.Rows.Count - 1
            wexiste_tabela = False
            For e = 0 To tbTabelas.Rows.Count - 1

                If tbGroup.Rows(i)!tabela = tbTabelas.Rows(e)!tabela Then
                    wexiste_tabela = True
                    Exit For
                End If
            Next

            If wexiste_tabela = False Then
                Return False
            End If
        Next


        ' Reached only after all five clause tables were fully scanned without finding an orphan
        ' row.
        Return True
    End Function

#End Region

End Module
End Namespace
