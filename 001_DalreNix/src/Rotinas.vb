' Shared helper module for a store desktop application, built from free functions that other code
' calls without qualification. It covers DataTable schemas that describe insert, update, delete
' and select statements piece by piece, text and date formatting, and check-digit validation for
' NF-e keys, CPF, CNPJ, licences, modulo 11 and EAN-13. It also covers DevExpress grid layout
' files, modal message dialogs, SQL Server service and connection handling, and a
' purge-and-reindex routine. Much of it works on module-level state defined elsewhere: the cnLoja
' connection, the stLoja, stMensagemCaixa and stUsuario structures, and the wc_mensagem_* fields
' that the dialog helpers fill before showing a form. Database helpers open cnLoja with
' abrir_cnSQL and close it again with fechar_cn before returning, so a caller that holds an open
' transaction on cnLoja must not call them in the middle of it.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.IO
Imports RestSharp
Imports Newtonsoft.Json
Imports System.Text.RegularExpressions
Imports System.Xml.Serialization
Imports System.Net.Mail
Imports DevExpress.BonusSkins
Imports DevExpress.XtraSplashScreen
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.UserSkins
Imports System.ServiceProcess
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Calendar
Imports DevExpress.XtraEditors.TextEdit
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing
Imports System.ServiceModel
Imports DevExpress.Utils

Namespace DalreNix
''' <summary>
''' Members are reached unqualified from anywhere in the namespace, so renaming one affects every
''' form that calls it.
''' </summary>
Module Rotinas
#Region "TABELAS PARA INSERT, UPDATE E DELETE"
    ''' <summary>
    ''' Defines the columns only and adds no rows; the tables must be new, because adding a column
    ''' name that already exists throws DuplicateNameException. tbTabelas gets one row per statement
    ''' and tbCampos one row per field, and both carry the table name so field rows can be matched
    ''' to their statement. Always returns True.
    ''' </summary>
    Public Function tabelas_IUD_criar(ByRef tbTabelas As DataTable, ByRef tbCampos As DataTable) As Boolean
        'cria as tabelas para dar dados a serem utilizados no where
        tbTabelas.Columns.Add("comando", GetType(String)) 'create delete update
        ' This table name is the key that links rows in tbCampos back to the statement row here.
        tbTabelas.Columns.Add("tabela", GetType(String))
        tbTabelas.Columns.Add("where", GetType(String))
        ' The where value is held as an Integer only, so this layout can express only an integer
        ' key condition.
        tbTabelas.Columns.Add("vlwhere", GetType(Integer))

        tbCampos.Columns.Add("tabela", GetType(String))
        tbCampos.Columns.Add("campo", GetType(String))
        tbCampos.Columns.Add("tipo", GetType(String))

        ' Each field row has a slot for every supported type, and the tipo text is stored beside
        ' them; the inserting caller fills all five slots.
        tbCampos.Columns.Add("vlint", GetType(Integer))
        tbCampos.Columns.Add("vldate", GetType(Date))
        tbCampos.Columns.Add("vlstring", GetType(String))
        ' Typed as Single, so decimal values keep only about seven significant digits.
        tbCampos.Columns.Add("vldecimal", GetType(Single))
        tbCampos.Columns.Add("vlbit", GetType(Boolean))
        Return True
    End Function
    ''' <summary>
    ''' Appends one statement row; tbTabelas must already have the columns from tabelas_IUD_criar,
    ''' or the column lookups throw ArgumentException.
    ''' </summary>
    Public Function tabelas_IUD_inserirtabela(ByRef tbTabelas As DataTable, ByVal wc_comando As String, ByVal wc_tabela As String, ByVal wc_where As String, ByVal wn_vlwhere As Integer) As Boolean
        ' Rows.Add() with no arguments appends a row of defaults, and the following lines fill it
        ' by addressing the last index, Count - 1.
        tbTabelas.Rows.Add()
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("comando") = wc_comando
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("tabela") = wc_tabela
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("where") = wc_where
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("vlwhere") = wn_vlwhere
        Return True
    End Function
    ''' <summary>
    ''' Appends one field row; every value slot must be passed, so callers supply placeholder values
    ''' for the slots the tipo does not use.
    ''' </summary>
    Public Function tabelas_IUD_inserircampo(ByRef tbCampos As DataTable, ByVal wc_tabela As String, ByVal wc_campo As String, ByVal wc_tipo As String, ByVal wn_vlint As Integer, ByVal wd_vldate As Date, ByVal wc_vlstring As String, ByVal wn_vldecimal As Single, ByVal wl_vlbit As Boolean) As Boolean
        tbCampos.Rows.Add()
        tbCampos.Rows(tbCampos.Rows.Count - 1)("tabela") = wc_tabela
        tbCampos.Rows(tbCampos.Rows.Count - 1)("campo") = wc_campo
        tbCampos.Rows(tbCampos.Rows.Count - 1)("tipo") = wc_tipo
        tbCampos.Rows(tbCampos.Rows.Count - 1)("vlint") = wn_vlint
        tbCampos.Rows(tbCampos.Rows.Count - 1)("vldate") = wd_vldate
        tbCampos.Rows(tbCampos.Rows.Count - 1)("vlstring") = wc_vlstring
        tbCampos.Rows(tbCampos.Rows.Count - 1)("vldecimal") = wn_vldecimal
        tbCampos.Rows(tbCampos.Rows.Count - 1)("vlbit") = wl_vlbit

        Return True
    End Function

#End Region

#Region "tabelas para divisoes"
    ''' <summary>
    ''' Defines the columns of six tables that describe a select statement: the source table with a
    ''' result-table name and a top count, the selected fields, the raw join text, typed where
    ''' conditions with their comparison operator in sinal, and the order-by and group-by columns.
    ''' As with the IUD version, the tables must be new and no rows are added.
    ''' </summary>
    Public Function tabelas_SELECT_criar(ByRef tbTabelas As DataTable, ByRef tbCampos As DataTable, ByRef tbJoin As DataTable, ByRef tbWhere As DataTable, ByRef tbOrder As DataTable, ByRef tbGroup As DataTable) As Boolean
        'cria as tabelas para quebrar as partes de select *****************************************************************
        tbTabelas.Columns.Add("tabela", GetType(String))
        tbTabelas.Columns.Add("tabelaretorno", GetType(String))
        ' Integer row limit stored beside the table; its meaning at build time is set by the
        ' caller that reads these rows.
        tbTabelas.Columns.Add("ntop", GetType(Integer))


        tbCampos.Columns.Add("tabela", GetType(String))
        tbCampos.Columns.Add("campo", GetType(String))

        tbJoin.Columns.Add("tabela", GetType(String))
        ' Joins are kept as free text per table rather than as structured columns.
        tbJoin.Columns.Add("textojoin", GetType(String))

        tbWhere.Columns.Add("tabela", GetType(String))
        tbWhere.Columns.Add("campo", GetType(String))
        tbWhere.Columns.Add("tipo", GetType(String))


        tbWhere.Columns.Add("vlint", GetType(Integer))
        tbWhere.Columns.Add("vldate", GetType(Date))
        tbWhere.Columns.Add("vlstring", GetType(String))
        tbWhere.Columns.Add("vldecimal", GetType(Single))
        tbWhere.Columns.Add("vlbit", GetType(Boolean))
        ' Comparison operator stored as text beside the typed value slots of each condition.
        tbWhere.Columns.Add("sinal", GetType(String))

        tbOrder.Columns.Add("tabela", GetType(String))
        tbOrder.Columns.Add("campo", GetType(String))

        tbGroup.Columns.Add("tabela", GetType(String))
        tbGroup.Columns.Add("campo", GetType(String))

        Return True
    End Function

    ''' <summary>
    ''' Appends one source-table row to a table prepared by tabelas_SELECT_criar.
    ''' </summary>
    Public Function tabelas_SELECT_inserirtabela(ByRef tbTabelas As DataTable, ByVal wc_tabela As String, ByVal wc_tabelaretorno As String, ByVal wn_top As Integer) As Boolean
        tbTabelas.Rows.Add()
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("tabela") = wc_tabela
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("tabelaretorno") = wc_tabelaretorno
        tbTabelas.Rows(tbTabelas.Rows.Count - 1)("ntop") = wn_top
        Return True
    End Function
    ''' <summary>
    ''' Appends one selected column for the named table.
    ''' </summary>
    Public Function tabelas_SELECT_inserircampos(ByRef tbCampos As DataTable, ByVal wc_tabela As String, ByVal wc_campo As String) As Boolean
        tbCampos.Rows.Add()
        tbCampos.Rows(tbCampos.Rows.Count - 1)("tabela") = wc_tabela
        tbCampos.Rows(tbCampos.Rows.Count - 1)("campo") = wc_campo
        Return True
    End Function
    ''' <summary>
    ''' Appends one join fragment for the named table.
    ''' </summary>
    Public Function tabelas_SELECT_inserirjoin(ByRef tbJoin As DataTable, ByVal wc_tabela As String, ByVal wc_textojoin As String) As Boolean
        tbJoin.Rows.Add()
        tbJoin.Rows(tbJoin.Rows.Count - 1)("tabela") = wc_tabela
        tbJoin.Rows(tbJoin.Rows.Count - 1)("textojoin") = wc_textojoin
        Return True
    End Function
    ''' <summary>
    ''' Appends one order-by column; rows are stored in call order.
    ''' </summary>
    Public Function tabelas_SELECT_inserirorder(ByRef tbOrder As DataTable, ByVal wc_tabela As String, ByVal wc_campo As String) As Boolean
        tbOrder.Rows.Add()
        tbOrder.Rows(tbOrder.Rows.Count - 1)("tabela") = wc_tabela
        tbOrder.Rows(tbOrder.Rows.Count - 1)("campo") = wc_campo
        Return True
    End Function
    ''' <summary>
    ''' Appends one group-by column; rows are stored in call order.
    ''' </summary>
    Public Function tabelas_SELECT_inserirgroup(ByRef tbGroup As DataTable, ByVal wc_tabela As String, ByVal wc_campo As String) As Boolean
        tbGroup.Rows.Add()
        tbGroup.Rows(tbGroup.Rows.Count - 1)("tabela") = wc_tabela
        tbGroup.Rows(tbGroup.Rows.Count - 1)("campo") = wc_campo
        Return True
    End Function

    ''' <summary>
    ''' Appends one condition row and fills all value slots, like tabelas_IUD_inserircampo, plus the
    ''' operator text.
    ''' </summary>
    Public Function tabelas_SELECT_inserirwhere(ByRef tbWhere As DataTable, ByVal wc_tabela As String, ByVal wc_campo As String, ByVal wc_tipo As String, ByVal wn_vlint As Integer, ByVal wd_vldate As Date, ByVal wc_vlstring As String, ByVal wn_vldecimal As Single, ByVal wl_vlbit As Boolean, ByVal wc_sinal As String) As Boolean
        'preenche os dados a serem utilizados no where
        tbWhere.Rows.Add()
        tbWhere.Rows(tbWhere.Rows.Count - 1)("tabela") = wc_tabela
        tbWhere.Rows(tbWhere.Rows.Count - 1)("campo") = wc_campo
        tbWhere.Rows(tbWhere.Rows.Count - 1)("tipo") = wc_tipo
        tbWhere.Rows(tbWhere.Rows.Count - 1)("vlint") = wn_vlint
        tbWhere.Rows(tbWhere.Rows.Count - 1)("vldate") = wd_vldate
        tbWhere.Rows(tbWhere.Rows.Count - 1)("vlstring") = wc_vlstring
        tbWhere.Rows(tbWhere.Rows.Count - 1)("vldecimal") = wn_vldecimal
        tbWhere.Rows(tbWhere.Rows.Count - 1)("vlbit") = wl_vlbit
        tbWhere.Rows(tbWhere.Rows.Count - 1)("sinal") = wc_sinal
        Return True
    End Function
#End Region

    ''' <summary>
    ''' Tests each character against the ten ASCII digits and stops at the first that is not one. An
    ''' empty string returns True because the loop never runs; signs, spaces and decimal separators
    ''' all give False, for example "12a" fails at its third character.
    ''' </summary>
    Public Function my_isnumeric(ByVal wc_texto As String) As Boolean
        Dim wn_pos As Integer
        Dim wl_res As Boolean = True
        Dim wn_tamanho As Integer = Len(wc_texto)
        Dim wc_letra As String
        For wn_pos = 1 To wn_tamanho
            wc_letra = Mid(wc_texto, wn_pos, 1)
            ' verificar_texto_existe_string does an InStr of the single character inside the digit
            ' list.
            If verificar_texto_existe_string("0123456789", wc_letra) = False Then
                wl_res = False
                Exit For
            End If
        Next
        Return wl_res
    End Function

    ''' <summary>
    ''' Normalises text for comparison or storage: trims, uppercases, then passes it through
    ''' acentos. For example " joão " becomes "JOÃO" and then "JOAO".
    ''' </summary>
    Public Function wcp(ByVal wc_string As String) As String
        wcp = Trim(wc_string)
        wcp = UCase(wcp)
        wcp = acentos(wcp)
    End Function

    ''' <summary>
    ''' Cuts off the value after two decimal places instead of rounding, toward zero for negatives.
    ''' For example, 12.349 becomes 1234.9, then 1234, then 12.34, and -12.349 becomes -12.34. The
    ''' result is returned as a Single, so it holds the nearest single-precision value.
    ''' </summary>
    Public Function truncar(ByVal wn_valor As Decimal) As Single
        wn_valor = wn_valor * 100
        wn_valor = Math.Truncate(wn_valor)
        wn_valor = wn_valor / 100
        ' After truncation the Decimal already has at most two places, so this rounding leaves it
        ' as it is.
        wn_valor = Math.Round(wn_valor, 2)
        Dim wres As Single = wn_valor
        Return wres
    End Function

    ''' <summary>
    ''' Returns the last wn_qtd characters of the trimmed text, or the whole text when it is
    ''' shorter. For example "ABCDEF" with 3 starts at position 6 - 3 + 1 = 4 and gives "DEF".
    ''' wn_maximo is used only on failure.
    ''' </summary>
    Public Function texto_caracteres_finais(ByVal wc_texto As String, ByVal wn_qtd As Integer, ByVal wn_maximo As Integer) As String
        If IsDBNull(wc_texto) Then wc_texto = ""
        wc_texto = Trim(wc_texto)
        Dim wc_res As String = ""
        Dim wn_tamanho As Integer = Len(wc_texto)
        Try
            If wn_tamanho < wn_qtd Then
                wc_res = wc_texto
            Else
                ' A negative wn_qtd makes Mid throw, so the result then comes from the catch block
                ' below.
                wc_res = Mid(wc_texto, wn_tamanho - wn_qtd + 1, wn_qtd)
            End If
        Catch ex As Exception
            ' On failure the function returns the error text, cut to wn_maximo characters, instead
            ' of throwing.
            wc_res = Mid(Err.Description, 1, wn_maximo)
        End Try
        Return wc_res
    End Function

    ''' <summary>
    ''' Collects characters from the start of the trimmed text while each one occurs in wc_cadeia
    ''' and stops at the first that does not. For example "123AB45" with a digit list gives "123";
    ''' any error returns "".
    ''' </summary>
    Public Function conteudo_linha_enquanto_cadeia(ByVal txtBox As String, ByVal wc_cadeia As String) As String
        Try
            Dim wc_string As String = txtBox
            Dim wc_res As String = ""
            wc_string = Trim(wc_string)
            For n1 As Integer = 1 To Len(wc_string)
                ' CompareMethod.Text makes the membership test case-insensitive, so "a" matches a
                ' cadeia that contains "A".
                If InStr(wc_cadeia, Mid(wc_string, n1, 1), CompareMethod.Text) <> 0 Then
                    wc_res = wc_res & Mid(wc_string, n1, 1)
                Else
                    Exit For
                End If
            Next
            Return wc_res
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Unlike the prefix version above, it scans the whole trimmed text and drops characters not in
    ''' wc_cadeia instead of stopping. For example "12-34.5" with a digit list gives "12345".
    ''' </summary>
    Public Function conteudo_string_caracteres_validos(ByVal txtBox As String, ByVal wc_cadeia As String) As String
        Try
            Dim wc_string As String = txtBox
            Dim wc_res As String = ""
            wc_string = Trim(wc_string)
            For n1 As Integer = 1 To Len(wc_string)
                If InStr(wc_cadeia, Mid(wc_string, n1, 1), CompareMethod.Text) <> 0 Then wc_res = wc_res & Mid(wc_string, n1, 1)
            Next
            Return wc_res
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Maps 1 to 12 to the uppercase Portuguese month name; any other number returns an empty
    ''' string.
    ''' </summary>
    Public Function mes_completo(ByVal wn_mes As Integer) As String
        Select Case wn_mes
            Case 1
                mes_completo = "JANEIRO"
            Case 2
                mes_completo = "FEVEREIRO"
            Case 3
                mes_completo = "MARÇO"
            Case 4
                mes_completo = "ABRIL"
            Case 5
                mes_completo = "MAIO"
            Case 6
                mes_completo = "JUNHO"
            Case 7
                mes_completo = "JULHO"
            Case 8
                mes_completo = "AGOSTO"
            Case 9
                mes_completo = "SETEMBRO"
            Case 10
                mes_completo = "OUTUBRO"
            Case 11
                mes_completo = "NOVEMBRO"
            Case 12
                mes_completo = "DEZEMBRO"
            Case Else
                mes_completo = ""
        End Select
    End Function

    ''' <summary>
    ''' Removes carriage returns (13) and line feeds (10). With wl_espaco each CR becomes one space
    ''' and LF is dropped, so "A" CR LF "B" gives "A B", or "AB" without the flag. Trim only removes
    ''' spaces, so line breaks at the ends are removed by the loop.
    ''' </summary>
    Public Function tira_enter(ByVal wc_texto As String, Optional ByVal wl_espaco As Boolean = False) As String
        Dim wc_resultado As String = ""
        wc_texto = Trim(wc_texto)
        For n As Integer = 1 To Len(wc_texto)
            Dim wc_Letra As String = Mid(wc_texto, n, 1)
            If Asc(wc_Letra) <> 13 And Asc(wc_Letra) <> 10 Then
                wc_resultado = wc_resultado & wc_Letra
            Else
                If wl_espaco Then
                    If Asc(wc_Letra) = 13 Then wc_resultado = wc_resultado & " "
                End If
            End If
        Next

        Return wc_resultado
    End Function

    ''' <summary>
    ''' Rebuilds the date from day, month and year, which discards the time, and then sets it to
    ''' 12:00 of that day. DBNull input passes through as DBNull. The parameter is untyped, so .Day
    ''' and .Month are resolved at run time and a non-date argument throws.
    ''' </summary>
    Public Function data12(ByVal wd_data) As Object
        Dim wd_res As Object
        If IsDBNull(wd_data) Then
            data12 = DBNull.Value
        Else
            Dim wc_dataS As String = strzeron(wd_data.Day, 2) & "/" & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)

            ' The explicit dd/MM/yyyy pattern matches the text built just above, so parsing does
            ' not depend on the culture's date order.
            wd_res = DateTime.ParseExact(wc_dataS, "dd/MM/yyyy", Nothing)
            ' Noon keeps the calendar day unchanged under any later shift of less than 12 hours.
            wd_res = wd_res.AddHours(12)
            Return wd_res
        End If

    End Function

    'FUNÇÕES LEITURA DE XML

    Public Function retorna_data_nfe_para_padrao(ByVal wc_data As String) As DateTime
        ' Reads an ISO-style string by position: characters 1-4 as year, 6-7 as month and 9-10 as
        ' day, so anything after position 10 such as a time or offset is ignored. It rebuilds the
        ' date as dd/MM/yyyy and falls back to today when that text is not a valid date. IsDate
        ' and CDate use the current culture, so the rebuilt text is read as day-first only where
        ' the culture orders dates that way.
        Dim wc_dataN As String
        Dim wd_dataN As DateTime
        wd_dataN = Today()
        wc_dataN = Mid(wc_data, 9, 2) & "/" & Mid(wc_data, 6, 2) & "/" & Mid(wc_data, 1, 4)

        If IsDate(wc_dataN) Then wd_dataN = CDate(wc_dataN)

        Return wd_dataN

    End Function
    ''' <summary>
    ''' Loads an XML string into a DataSet, letting ReadXml infer the schema, and returns the table
    ''' with the given name. If the XML has no such table the result is Nothing. On a parse error
    ''' the empty "retorno" table is returned, which tb_Vazia reports as empty because it has no
    ''' columns.
    ''' </summary>
    Public Function ler_xml_string(ByVal wc_xml As String, ByVal wc_nometabela As String) As DataTable
        Dim tbretorno = New DataTable("retorno")
        Try
            Dim ms = New MemoryStream()
            Dim sw = New StreamWriter(ms)
            sw.Write(wc_xml)
            sw.Flush()
            ' ReadXml reads from the stream's current position, so without rewinding after the
            ' write it would see no data.
            ms.Position = 0
            Dim ds = New DataSet()
            ds.ReadXml(ms)
            tbretorno = ds.Tables(wc_nometabela)
        Catch ex As Exception

        End Try
        Return tbretorno
    End Function

    ''' <summary>
    ''' Same stream loading as ler_xml_string, but returns every inferred table. On error the
    ''' DataSet is returned as it stands instead of an exception being raised.
    ''' </summary>
    Public Function ler_xml_string_todas_tabelas(ByVal wc_xml As String) As DataSet
        Dim dsAux As New DataSet
        Try
            Dim ms = New MemoryStream()
            Dim sw = New StreamWriter(ms)
            sw.Write(wc_xml)
            sw.Flush()
            ms.Position = 0
            dsAux.ReadXml(ms)
            Return dsAux
        Catch ex As Exception

        End Try
        Return dsAux
    End Function

    ''' <summary>
    ''' DBNull gives the default; any other value is converted implicitly, so "12" becomes 12,
    ''' Nothing becomes 0, and non-numeric text throws InvalidCastException because nothing catches
    ''' it here.
    ''' </summary>
    Public Function devolver_int_valido(ByVal wn_valorentrada As Object, ByVal wn_valorpadrao As Integer) As Integer
        Dim wn_res As Integer = wn_valorpadrao
        If IsDBNull(wn_valorentrada) = False Then wn_res = wn_valorentrada
        Return wn_res
    End Function

    ''' <summary>
    ''' Like devolver_int_valido, but the result is rounded to two places with Math.Round's default
    ''' half-to-even rule, so 0.125 becomes 0.12.
    ''' </summary>
    Public Function devolver_dec_valido(ByVal wn_valorentrada As Object, ByVal wn_valorpadrao As Single) As Single
        Dim wn_res As Single = wn_valorpadrao
        If IsDBNull(wn_valorentrada) = False Then wn_res = wn_valorentrada
        wn_res = Math.Round(wn_res, 2)
        Return wn_res
    End Function


    ''' <summary>
    ''' Conversion failures are caught and give the default. For example "S" cannot become a Boolean
    ''' and yields wl_valorpadrao, while a nonzero number becomes True.
    ''' </summary>
    Public Function devolver_bit_valido(ByVal wn_valorentrada As Object, ByVal wl_valorpadrao As Boolean) As Boolean
        Dim wl_res As Boolean = wl_valorpadrao
        Try
            If IsDBNull(wn_valorentrada) = False Then wl_res = wn_valorentrada
        Catch ex As Exception
            wl_res = wl_valorpadrao
        End Try


        Return wl_res
    End Function

    ''' <summary>
    ''' The layout file is CurDir()\Remoto\&lt;trimmed form name&gt;.xml, the same path
    ''' carregar_layout_grid and excluir_layout_grid use. CurDir is the process's current directory,
    ''' which is not necessarily the executable folder, and nothing here creates the Remoto folder.
    ''' Success and failure are both reported to the user by a dialog.
    ''' </summary>
    Public Function salvar_layout_grid(ByVal grid As GridView, ByVal wc_nomeform As String) As Boolean
        salvar_layout_grid = False
        Dim wc_arquivo As String
        wc_arquivo = CurDir() & "\Remoto\" & Trim(wc_nomeform) & ".xml"
        Try
            grid.SaveLayoutToXml(wc_arquivo)
            mensagem("Atenção!", "Layout salvo com sucesso.")
            salvar_layout_grid = True
        Catch ex As Exception
            erro_comum("Não foi possível salvar o layout.")
            salvar_layout_grid = False
        End Try

    End Function

    ''' <summary>
    ''' Restores a saved layout without any dialog. It returns False when the file does not exist or
    ''' when RestoreLayoutFromXml throws, and True only after a restore succeeds.
    ''' </summary>
    Public Function carregar_layout_grid(ByVal gridDEV As GridView, ByVal wc_nomeform As String) As Boolean
        carregar_layout_grid = False

        Dim wc_arquivo As String
        wc_arquivo = CurDir() & "\Remoto\" & Trim(wc_nomeform) & ".xml"
        Dim FILEX As New FileInfo(wc_arquivo)
        If FILEX.Exists = False Then
            Return False
        End If
        Try
            gridDEV.RestoreLayoutFromXml(wc_arquivo)
            Return True
        Catch ex As Exception
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Reports a missing file, otherwise asks for confirmation before deleting. Declining returns
    ''' False and leaves the file in place.
    ''' </summary>
    Public Function excluir_layout_grid(ByVal wc_nomeform As String) As Boolean
        excluir_layout_grid = False

        Dim wc_arquivo As String
        wc_arquivo = CurDir() & "\Remoto\" & Trim(wc_nomeform) & ".xml"
        Dim fileX As New FileInfo(wc_arquivo)

        If fileX.Exists = False Then
            mensagem("Atenção!", "Arquivo de layout não existe.")
            Return False
        Else
            If confirma("Excluir", "Pode excluir o layout ?") = False Then
                Return False
            End If
            Try
                fileX.Delete()
                mensagem("Atenção!", "Layout excluído com sucesso.")
                excluir_layout_grid = True
            Catch ex As Exception
                erro_comum("Não foi possível excluir o Arquivo de layout.")
                excluir_layout_grid = False
            End Try
        End If

    End Function

    ''' <summary>
    ''' Validates a 44-digit NF-e access key. The first 43 digits are weighted 4,3,2,9,...,2 from
    ''' the left, which is 2 to 9 repeating from the right. The sum is reduced mod 11, a remainder
    ''' of 0 or 1 gives check digit 0 and any other remainder r gives 11 - r, and the result must
    ''' equal the 44th digit. A shorter key makes Substring throw and a non-digit character makes
    ''' the Integer assignment throw; neither is caught here.
    ''' </summary>
    Public Function validachavenfe(ByVal chave As String) As Boolean

        ' mult(42) has indices 0 to 42, 43 slots, matching the 43 weights and the 43 body digits
        ' of the key.
        Dim mult(42) As Integer, peso() As Integer = {4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2}

        Dim soma As Integer = 0, i As Integer, dv As Integer

        For i = 0 To mult.Length - 1 : mult(i) = chave.Substring(i, 1) : Next

        For i = 0 To mult.Length - 1 : soma += (mult(i) * peso(i)) : Next

        ' Int floors the quotient, so this leaves soma mod 11. For example 105 - 11*9 = 6, which
        ' gives check digit 5, while 100 leaves 1, which gives 0.
        soma = soma - 11 * (Int(soma / 11))

        If soma = 0 Or soma = 1 Then

            dv = 0

        Else

            dv = 11 - soma

        End If

        If dv = CInt(chave.Substring(43, 1)) Then Return (True) Else Return (False)

    End Function

    ''' <summary>
    ''' Keeps only characters that IsNumeric accepts on their own, so punctuation and spaces are
    ''' dropped. For example "12.345.678/0001-90" becomes "12345678000190". Empty or blank input
    ''' returns "".
    ''' </summary>
    Public Function tira_espacos(ByVal wc_chave As String) As String
        Dim wc_resultado As String = ""
        wc_chave = Trim(wc_chave)
        If wc_chave = "" Then Return wc_resultado

        For n As Integer = 1 To Len(wc_chave)
            If IsNumeric(Mid(wc_chave, n, 1)) = True Then
                wc_resultado = wc_resultado & Mid(wc_chave, n, 1)
            End If
        Next

        Return Trim(wc_resultado)
    End Function

    ''' <summary>
    ''' Encodes a number by appending three modulo 11 digits, each computed over everything built so
    ''' far, then reversing the text and prefixing "5". For example, 7 gives "78", then "787", then
    ''' "7870"; reversed that is "0787", and the result is 50787. Inputs of six or more digits
    ''' produce ten digits starting with 5, which is above Integer.MaxValue, so the final conversion
    ''' throws OverflowException.
    ''' </summary>
    Public Function cripto_numero(ByVal wn_numero As Integer) As Integer
        Dim wc_tran As String
        wc_tran = wn_numero
        wc_tran = wc_tran & gera_digito_modulo11(wc_tran)
        wc_tran = wc_tran & gera_digito_modulo11(wc_tran)
        wc_tran = wc_tran & gera_digito_modulo11(wc_tran)
        wc_tran = StrReverse(wc_tran)
        ' The leading 5 stops a 0 that the reversal put in front, as in "0787", from being lost
        ' when the text becomes an Integer; retorna_decripto_numero drops this first character
        ' again.
        wc_tran = "5" & wc_tran
        Dim wn_retorno As Integer = Val(wc_tran)
        Return wn_retorno
    End Function


    ''' <summary>
    ''' Reverses cripto_numero. It drops the first character, reverses the rest, and takes
    ''' everything except the last three digits as the candidate. It then rebuilds the three check
    ''' digits and returns the candidate only if the rebuilt number equals the whole reversed value;
    ''' otherwise it returns -1. For example 50787 gives "0787", then "7870", candidate 7, which
    ''' rebuilds to 7870, so the result is 7. The first character is never checked.
    ''' </summary>
    Public Function retorna_decripto_numero(ByVal wn_numero As Integer) As Integer
        Dim wc_tran As String
        Dim i, wn_valorinicial, wn_sera As Integer
        wc_tran = wn_numero
        Dim wn_tamanho As Integer = Len(wc_tran)
        wc_tran = Mid(wc_tran, 2, wn_tamanho - 1)
        wc_tran = StrReverse(wc_tran)
        wn_tamanho = Len(wc_tran)
        ' Fewer than four characters cannot hold one value digit plus three check digits.
        If wn_tamanho < 4 Then
            Return -1
        End If
        wn_valorinicial = Mid(wc_tran, 1, wn_tamanho - 3)
        i = wn_valorinicial
        wn_sera = wn_valorinicial
        wn_numero = Val(wc_tran)

        ' String concatenation is assigned back to an Integer through implicit conversion, so each
        ' step appends one digit numerically.
        wn_sera = wn_sera & gera_digito_modulo11(wn_sera)
        wn_sera = wn_sera & gera_digito_modulo11(wn_sera)
        wn_sera = wn_sera & gera_digito_modulo11(wn_sera)
        wn_valorinicial = Val(wn_sera)
        If wn_numero <> wn_valorinicial Then Return -1
        Return i

    End Function

    ''' <summary>
    ''' Decides whether the register screen may open, in a fixed order. A provisional admin is
    ''' refused without a message, and the station type must be 4. verifica_caixa_aberto then
    ''' queries the database and refreshes stLoja and stMensagemCaixa, so the caixaaberto test that
    ''' follows reads the value just loaded. If the stored opening date is not today,
    ''' frmMensagemCaixa is shown modally, and an opcao of 3 afterwards means refusal.
    ''' </summary>
    Public Function valida_entrada_caixa() As Boolean
        'valida se pode entrar na tela de caixa(loja,administrador,data e operação precisa ser exibida)
        If adm_provisorio() = True Then Return False
        If stLoja.tipoestacao <> 4 Then
            mensagem("Atenção!", "Esta estação não é um caixa.")
            Return False
        End If
        If verifica_caixa_aberto(stLoja.estacao) = False Then
            mensagem("Atenção!", "O caixa está fechado.")
            Return False
        End If
        If stLoja.caixaaberto = False Then
            mensagem("Atenção!", "O caixa está fechado.")
            Return False
        End If
        If stMensagemCaixa.data_caixa <> Today() Then frmMensagemCaixa.ShowDialog()
        ' verifica_caixa_aberto resets opcao to 0 on success, so this can only be 3 if the dialog
        ' set it during this call.
        If stMensagemCaixa.opcao = 3 Then Return False


        Return True
    End Function

    ''' <summary>
    ''' Records the communication state globally. The communicate button is toggled only when
    ''' communication is not paused and this installation runs the communicator; it is disabled
    ''' while wl_status is True.
    ''' </summary>
    Public Function em_comunicacao(ByVal wl_status As Boolean) As Boolean
        stLoja.emcomunicacao = wl_status
        If stLoja.pausa_comunicacao = "N" Then
            If stLoja.comunicador = "S" Then frmIncial.cmdComunicacao.Enabled = Not wl_status
        End If


        Return True
    End Function

    ''' <summary>
    ''' True only when the table has no columns; a table with columns but no rows counts as not
    ''' empty. This matches the column-less fallback table returned by ler_xml_string.
    ''' </summary>
    Public Function tb_Vazia(ByVal tbEntrada As DataTable) As Boolean
        Dim wl_res As Boolean = False
        If tbEntrada.Columns.Count() = 0 Then
            wl_res = True
        End If


        Return wl_res
    End Function

    ''' <summary>
    ''' Returns the trimmed text that follows the first occurrence of wc_texto. For example "NOME:
    ''' JOAO" with "NOME:" matches at position 1, starts reading at 6, reads " JOAO" and returns
    ''' "JOAO". When wc_texto is not found the start stays 0, Mid throws, and the catch returns "".
    ''' </summary>
    Public Function conteudo_linha_apostexto(ByVal txt As String, ByVal wc_texto As String) As String
        Dim wc_Resultado As String
        Try
            Dim wc_linha As String = txt
            wc_linha = Trim(wc_linha)
            Dim wn_tamlinha As Integer = Len(wc_texto)
            Dim wn_pos As Integer
            Dim wn_posfim As Integer = 0
            For wn_pos = 1 To wc_linha.Length

                ' Comparing a slice of wc_texto's length at each position finds the first match
                ' from the left.
                If Mid(wc_linha, wn_pos, wn_tamlinha) = wc_texto Then
                    wn_posfim = wn_pos + wn_tamlinha
                    Exit For
                End If
            Next
            wc_Resultado = Mid(wc_linha, wn_posfim, Len(wc_linha) - wn_posfim + 1)
            wc_Resultado = Trim(wc_Resultado)
            Return wc_Resultado
        Catch ex As Exception
            Return ""
        End Try
    End Function


    ''' <summary>
    ''' Returns the trimmed text before the first occurrence of wc_texto. For example "JOAO - 123"
    ''' with "-" gives "JOAO". A match at position 1 gives "". No match leaves a length of -1, which
    ''' makes Mid throw, so the result is "".
    ''' </summary>
    Public Function conteudo_linha_antestexto(ByVal txt As String, ByVal wc_texto As String) As String
        Dim wc_Resultado As String
        Try
            Dim wc_linha As String = txt
            wc_linha = Trim(wc_linha)
            Dim wn_tamlinha As Integer = Len(wc_texto)
            Dim wn_pos As Integer
            Dim wn_posfim As Integer = 0
            For wn_pos = 1 To wc_linha.Length
                If Mid(wc_linha, wn_pos, wn_tamlinha) = wc_texto Then
                    wn_posfim = wn_pos
                    Exit For
                End If
            Next
            wc_Resultado = Mid(wc_linha, 1, wn_posfim - 1)
            wc_Resultado = Trim(wc_Resultado)
            Return wc_Resultado
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Chains the two searches: first the text after wc_textoantes, then the part of that before
    ''' wc_textodepois. For example "&lt;nome&gt;JOAO&lt;/nome&gt;" gives "JOAO". If either marker
    ''' is missing, the result is "".
    ''' </summary>
    Public Function conteudo_linha_entretexto(ByVal wc_linha As String, ByVal wc_textoantes As String, ByVal wc_textodepois As String) As String

        Try
            wc_linha = Trim(wc_linha)
            Dim wc_result, wc_result2 As String
            wc_result = conteudo_linha_apostexto(wc_linha, wc_textoantes)
            wc_result2 = conteudo_linha_antestexto(wc_result, wc_textodepois)
            wc_result2 = Trim(wc_result2)
            Return wc_result2
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Keeps every character of the trimmed text that occurs in wc_cadeia, compared
    ''' case-insensitively, in its original order. Any error returns "".
    ''' </summary>
    Public Function conteudo_linha_caracteres_validos_string(ByVal txtBox As String, ByVal wc_cadeia As String) As String
        Try
            Dim wc_string As String = Trim(txtBox)
            Dim wc_res As String = ""
            wc_string = Trim(wc_string)
            For n1 As Integer = 1 To Len(wc_string)
                If InStr(wc_cadeia, Mid(wc_string, n1, 1), CompareMethod.Text) <> 0 Then
                    wc_res = wc_res & Mid(wc_string, n1, 1)
                End If
            Next
            Return wc_res
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Splits on the separator and returns the part at the zero-based position. For example "A;B;C"
    ''' with position 1 returns "B". A position past the last part throws IndexOutOfRangeException.
    ''' </summary>
    Public Function retorna_parte_string(ByVal wc_separador As String, ByVal wn_posicao As Integer, ByVal wc_string As String) As Object
        Dim wvt() = wc_string.Split(wc_separador)
        Dim wc_ab = wvt(wn_posicao)

        Return wc_ab
    End Function

    ''' <summary>
    ''' Shows the wait splash, then looks at the local default SQL Server service. If it is stopped
    ''' or stopping, it is started and the method waits with no timeout until it runs. A missing
    ''' service or a refused start ends in an error dialog and False. A service that is already
    ''' running, paused or starting is left alone and the method returns True.
    ''' </summary>
    Public Function verifica_SQL() As Boolean
        exibir_aguardando()


        Dim serviceName = "MSSQLSERVER"
        Dim servico = New ServiceController(serviceName)
        Dim bln_erro As Boolean = False

        Try

            If servico.Status.Equals(ServiceControllerStatus.Stopped) _
                Or servico.Status.Equals(ServiceControllerStatus.StopPending) Then
                Try
                    servico.Start()
                    ' WaitForStatus without a timeout blocks this thread until the service reports
                    ' Running.
                    servico.WaitForStatus(ServiceControllerStatus.Running)
                Catch ex As Exception
                    bln_erro = True
                End Try
            End If
        Catch ex As Exception
            bln_erro = True
        End Try
        ' The splash is closed before any error dialog, so the two never overlap.
        fechar_aguardando()
        If bln_erro = True Then
            erro_comum("Serviço SQL indisponível.")
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Runs the same service check and start sequence as verifica_SQL, with the same dialog and
    ''' results.
    ''' </summary>
    Public Function verifica_SQL2() As Boolean
        exibir_aguardando()


        Dim serviceName = "MSSQLSERVER"
        Dim servico = New ServiceController(serviceName)
        Dim bln_erro As Boolean = False

        Try

            If servico.Status.Equals(ServiceControllerStatus.Stopped) _
                Or servico.Status.Equals(ServiceControllerStatus.StopPending) Then
                Try
                    servico.Start()
                    servico.WaitForStatus(ServiceControllerStatus.Running)
                Catch ex As Exception
                    bln_erro = True
                End Try
            End If
        Catch ex As Exception
            bln_erro = True
        End Try
        fechar_aguardando()
        If bln_erro = True Then
            erro_comum("Serviço SQL indisponível.")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Purges old records from cnLoja in one transaction and then reorganises two indexes. The
    ''' cutoff is the last day of the month three months before wd_data_do_servidor; for example, a
    ''' server date anywhere in month 5 gives the last day of month 2. Rows dated on or before the
    ''' cutoff are deleted. Any failure rolls everything back and shows the error.
    ''' </summary>
    Public Function apagar_antigos_reindexar() As Boolean

        Dim wd_data As Date
        wd_data = wd_data_do_servidor.AddMonths(-3)
        wd_data = ultimo_dia(wd_data)


        Dim Sql_pr_cabec As New SqlCommand
        Sql_pr_cabec.Connection = cnLoja
        ' 10 * 60 sets a 600-second limit on each command, longer than the default, for the large
        ' deletes and the index reorganisation.
        Sql_pr_cabec.CommandTimeout = 10 * 60
        Dim Sql_pr_cabecbrinde As New SqlCommand
        Sql_pr_cabecbrinde.Connection = cnLoja
        Sql_pr_cabecbrinde.CommandTimeout = 10 * 60
        Dim Sql_venda_cabec As New SqlCommand
        Sql_venda_cabec.Connection = cnLoja
        Sql_venda_cabec.CommandTimeout = 10 * 60
        Dim Sql_venda_item As New SqlCommand
        Sql_venda_item.Connection = cnLoja
        Sql_venda_item.CommandTimeout = 10 * 60
        Dim Sql_venda_financeiro As New SqlCommand
        Sql_venda_financeiro.Connection = cnLoja
        Sql_venda_financeiro.CommandTimeout = 10 * 60
        Dim Sql_venda_baixacrediario As New SqlCommand
        Sql_venda_baixacrediario.Connection = cnLoja
        Sql_venda_baixacrediario.CommandTimeout = 10 * 60
        Dim Sql_venda_caixa As New SqlCommand()
        Sql_venda_caixa.Connection = cnLoja
        Sql_venda_caixa.CommandTimeout = 10 * 60
        Dim Sql_pedido_cabec As New SqlCommand()
        Sql_pedido_cabec.Connection = cnLoja
        Sql_pedido_cabec.CommandTimeout = 10 * 60
        Dim Sql_pedido_item As New SqlCommand()
        Sql_pedido_item.Connection = cnLoja
        Sql_pedido_item.CommandTimeout = 10 * 60
        Dim Sql_pedido_cabec2 As New SqlCommand()
        Sql_pedido_cabec2.Connection = cnLoja
        Sql_pedido_cabec2.CommandTimeout = 10 * 60
        Dim Sql_pedido_item2 As New SqlCommand()
        Sql_pedido_item2.Connection = cnLoja
        Sql_pedido_item2.CommandTimeout = 10 * 60
        Dim Sql_log_transmissao As New SqlCommand()
        Sql_log_transmissao.Connection = cnLoja
        Sql_log_transmissao.CommandTimeout = 10 * 60
        Dim Sql_banca_cabec As New SqlCommand()
        Sql_banca_cabec.Connection = cnLoja
        Sql_banca_cabec.CommandTimeout = 10 * 60
        Dim Sql_parametros As New SqlCommand()
        Sql_parametros.Connection = cnLoja
        Sql_parametros.CommandTimeout = 10 * 60
        Dim Sql_indexacao As New SqlCommand()
        Sql_indexacao.Connection = cnLoja
        Sql_indexacao.CommandTimeout = 10 * 60
        Dim Sql_indexacao2 As New SqlCommand()
        Sql_indexacao2.Connection = cnLoja
        Sql_indexacao2.CommandTimeout = 10 * 60

        With Sql_venda_cabec
            .CommandText = "delete from venda_cabec where data<=@pdata"
            ' SqlDbType.Date sends only the date part, and <= makes the cutoff day itself part of
            ' the purge.
            .Parameters.Add("pdata", SqlDbType.Date)
            .Parameters("pdata").Value = wd_data
        End With
        With Sql_venda_item
            ' Child rows are found through their sale header's date, so they must be deleted while
            ' the old headers still exist; the execution order below runs this before the
            ' venda_cabec delete.
            .CommandText = "delete from venda_item where cod_venda in (select codigo from venda_cabec where data<=@pdata)"
            .Parameters.Add("pdata", SqlDbType.Date)
            .Parameters("pdata").Value = wd_data
        End With
        With Sql_venda_financeiro
            .CommandText = "delete from venda_financeiro where cod_venda in (select codigo from venda_cabec where data<=@pdata)"
            .Parameters.Add("pdata", SqlDbType.Date)
            .Parameters("pdata").Value = wd_data
        End With
        With Sql_venda_baixacrediario
            .CommandText = "delete from venda_baixacrediario where cod_venda in (select codigo from venda_cabec where data<=@pdata)"
            .Parameters.Add("pdata", SqlDbType.Date)
            .Parameters("pdata").Value = wd_data
        End With
        With Sql_venda_caixa
            ' Only registers with status 1 that no remaining sale still points to are removed;
            ' this runs after the old sale headers are gone, so registers they referenced can now
            ' qualify.
            .CommandText = "delete from venda_caixa where cod_status=1 and dtabre<=@pdata and codigo not in (select cod_caixaloja from venda_cabec)"
            .Parameters.Add("pdata", SqlDbType.Date)
            .Parameters("pdata").Value = wd_data
        End With
        With Sql_pedido_cabec
            ' Orders referenced by a remaining sale are kept whatever their age.
            .CommandText = "delete from pedido_cabec where data<=@pdata and codigo not in (select cod_pedido from venda_cabec)"
            .Parameters.Add("pdata", SqlDbType.Date)
            .Parameters("pdata").Value = wd_data
        End With
        With Sql_pedido_item
            .CommandText = "delete from pedido_item where cod_pedido in (select codigo from pedido_cabec where data<=@pdata and codigo not in (select cod_pedido from venda_cabec))"
            .Parameters.Add("pdata", SqlDbType.Date)
            .Parameters("pdata").Value = wd_data
        End With
        With Sql_pedido_cabec2
            ' Second pass removes old orders with status 3 even when a sale still references them.
            .CommandText = "delete from pedido_cabec where data<=@pdata and cod_status=3"
            .Parameters.Add("pdata", SqlDbType.Date)
            .Parameters("pdata").Value = wd_data
        End With
        With Sql_pedido_item2
            .CommandText = "delete from pedido_item where cod_pedido in (select codigo from pedido_cabec where data<=@pdata and cod_status=3)"
            .Parameters.Add("pdata", SqlDbType.Date)
            .Parameters("pdata").Value = wd_data
        End With
        With Sql_log_transmissao
            ' Empties the transmission log completely, whatever the row dates.
            .CommandText = "delete from log_transmissao"
        End With
        With Sql_banca_cabec
            .CommandText = "delete from banca_cabec where qtde=0"
        End With
        With Sql_parametros
            .CommandText = "update parametros set fecha_mes=@pfecha_mes"
            .Parameters.Add("pfecha_mes", SqlDbType.VarChar)
            ' Stores month and year as MMyyyy, six characters, taken from the local clock, whereas
            ' the cutoff above comes from the server date.
            .Parameters("pfecha_mes").Value = strzeron(Today.Month, 2) & strzeron(Today.Year, 4)
        End With
        With Sql_indexacao
            .CommandText = "ALTER INDEX ALL ON produto REORGANIZE"
        End With
        With Sql_indexacao2
            .CommandText = "ALTER INDEX ALL ON modelo REORGANIZE"
        End With

        Dim Transacao As SqlTransaction
        Dim wn_contador As Integer = 0
        Dim wd_data_inicial As Date
        ' Commands were created without a transaction; once BeginTransaction is called on cnLoja,
        ' every command run on it must have Transaction set, or ExecuteNonQuery throws
        ' InvalidOperationException.
        Try
            abrir_cnSQL(cnLoja)
            Transacao = cnLoja.BeginTransaction
            Sql_pr_cabec.Transaction = Transacao
            Sql_pr_cabecbrinde.Transaction = Transacao
            Sql_venda_cabec.Transaction = Transacao
            Sql_venda_item.Transaction = Transacao
            Sql_venda_financeiro.Transaction = Transacao
            Sql_venda_baixacrediario.Transaction = Transacao
            Sql_venda_caixa.Transaction = Transacao
            Sql_pedido_cabec.Transaction = Transacao
            Sql_pedido_item.Transaction = Transacao
            Sql_pedido_cabec2.Transaction = Transacao
            Sql_pedido_item2.Transaction = Transacao
            Sql_log_transmissao.Transaction = Transacao
            Sql_banca_cabec.Transaction = Transacao
            Sql_parametros.Transaction = Transacao
            Sql_indexacao.Transaction = Transacao
            Sql_indexacao2.Transaction = Transacao
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try
        Try
            exibir_aguardando()
            wd_data_inicial = Today.AddMonths(-2)

            With Sql_pr_cabec
                ' Items and models are deleted before their promotion headers, using the same
                ' header filter: not status 2, or ending more than a day before the server's
                ' getdate().
                .CommandText = "delete from pr_itens where cod_cabec in (select codigo from pr_cabec where cod_status<>2 or (dtfinal < getdate()-1))"
                .ExecuteNonQuery()
                .CommandText = "delete from pr_modelos where cod_cabec in (select codigo from pr_cabec where cod_status<>2 or (dtfinal < getdate()-1))"
                .ExecuteNonQuery()
                .CommandText = "delete from pr_cabec where cod_status<>2 or (dtfinal < getdate()-1)"
                .ExecuteNonQuery()
            End With

            With Sql_pr_cabecbrinde
                .CommandText = "delete from pr_modelosbrinde where cod_cabec in (select codigo from pr_cabecbrinde where cod_status<>2 or (dtfinal < getdate()-1))"
                .ExecuteNonQuery()
                .CommandText = "delete from pr_cabecbrinde where cod_status<>2 or (dtfinal < getdate()-1)"
                .ExecuteNonQuery()
            End With

            ' Execution order is children first, then headers, for both sales and orders, so every
            ' subquery still finds the header rows it filters on.
            Sql_venda_item.ExecuteNonQuery()
            Sql_venda_financeiro.ExecuteNonQuery()
            Sql_venda_baixacrediario.ExecuteNonQuery()
            Sql_venda_cabec.ExecuteNonQuery()
            Sql_venda_caixa.ExecuteNonQuery()
            Sql_pedido_item.ExecuteNonQuery()
            Sql_pedido_cabec.ExecuteNonQuery()
            Sql_pedido_item2.ExecuteNonQuery()
            Sql_pedido_cabec2.ExecuteNonQuery()
            Sql_log_transmissao.ExecuteNonQuery()
            Sql_banca_cabec.ExecuteNonQuery()
            Sql_parametros.ExecuteNonQuery()
            ' Index reorganisation also runs inside the transaction, after all the deletes.
            Sql_indexacao.ExecuteNonQuery()
            Sql_indexacao2.ExecuteNonQuery()

            fechar_aguardando()
            ' Commit happens only after every statement has succeeded; the catch block below rolls
            ' back all of them together.
            Transacao.Commit()
            fechar_cn(cnLoja)
            Return True
        Catch ex As Exception
            fechar_aguardando()
            Transacao.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns the n-th space-separated word of the trimmed text, for n from 1 to 10. Each step
    ''' takes the word before the first space and then removes it from the front. For example "A BB
    ''' CCC" with 2 takes "A", leaves "BB CCC", then takes "BB". n of 0 or less returns "", any n
    ''' above 10 behaves like 10, and asking for more words than the text has returns "".
    ''' </summary>
    Public Function bloco_da_linha(ByVal wc_texto As String, ByVal wn_bloco As Integer) As String
        Dim wc_resultado As String = ""
        Dim wc_coluna As String = ""

        wc_texto = Trim(wc_texto)
        Try
            If wn_bloco >= 1 Then
                ' The appended space makes the last word end in a space, so the search finds its
                ' end; conteudo_linha_antestexto_trim is called without trimming so that space
                ' survives.
                wc_coluna = conteudo_linha_antestexto_trim(wc_texto & " ", " ", False)
                ' The word just taken is at the very start of the text, so its first occurrence is
                ' where conteudo_linha_apostexto cuts.
                wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_coluna))
            End If
            If wn_bloco >= 2 Then
                wc_coluna = conteudo_linha_antestexto_trim(wc_texto & " ", " ", False)
                wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_coluna))
            End If
            If wn_bloco >= 3 Then
                wc_coluna = conteudo_linha_antestexto_trim(wc_texto & " ", " ", False)
                wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_coluna))
            End If
            If wn_bloco >= 4 Then
                wc_coluna = conteudo_linha_antestexto_trim(wc_texto & " ", " ", False)
                wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_coluna))
            End If
            If wn_bloco >= 5 Then
                wc_coluna = conteudo_linha_antestexto_trim(wc_texto & " ", " ", False)
                wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_coluna))
            End If
            If wn_bloco >= 6 Then
                wc_coluna = conteudo_linha_antestexto_trim(wc_texto & " ", " ", False)
                wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_coluna))
            End If
            If wn_bloco >= 7 Then
                wc_coluna = conteudo_linha_antestexto_trim(wc_texto & " ", " ", False)
                wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_coluna))
            End If
            If wn_bloco >= 8 Then
                wc_coluna = conteudo_linha_antestexto_trim(wc_texto & " ", " ", False)
                wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_coluna))
            End If
            If wn_bloco >= 9 Then
                wc_coluna = conteudo_linha_antestexto_trim(wc_texto & " ", " ", False)
                wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_coluna))
            End If
            If wn_bloco >= 10 Then
                wc_coluna = conteudo_linha_antestexto_trim(wc_texto & " ", " ", False)
                wc_texto = Trim(conteudo_linha_apostexto(wc_texto, wc_coluna))
            End If

            wc_resultado = Trim(wc_coluna)
        Catch ex As Exception

        End Try

        Return wc_resultado
    End Function

    ''' <summary>
    ''' Same search as conteudo_linha_antestexto, but trimming the input is optional; bloco_da_linha
    ''' turns it off to keep the space it appends.
    ''' </summary>
    Public Function conteudo_linha_antestexto_trim(ByVal txtBox As String, ByVal wc_texto As String, ByVal wl_my_trim As Boolean) As String
        Try
            Dim wc_linha As String = txtBox
            If wl_my_trim Then wc_linha = Trim(wc_linha)
            Dim wn_tamlinha As Integer = Len(wc_texto)
            Dim wn_pos As Integer
            Dim wn_posfim As Integer = 0
            For wn_pos = 1 To wc_linha.Length
                If Mid(wc_linha, wn_pos, wn_tamlinha) = wc_texto Then
                    wn_posfim = wn_pos
                    Exit For
                End If
            Next
            Dim wc_Resultado = Mid(wc_linha, 1, wn_posfim - 1)
            wc_Resultado = Trim(wc_Resultado)
            Return wc_Resultado
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Shows the message only when stLoja.exibirmensagemerrocomunicacao is set; otherwise it
    ''' returns silently, and it always returns True.
    ''' </summary>
    Public Function erro_comunica_velmerex(ByVal wc_mensagem As String) As Boolean
        If stLoja.exibirmensagemerrocomunicacao Then
            mensagem("Atenção!", wc_mensagem)
        End If

        Return True
    End Function

    ''' <summary>
    ''' Directory.Exists gives False both for a missing path and for one that cannot be checked.
    ''' </summary>
    Public Function verifica_pasta_existe(ByVal wc_pasta As String) As Boolean
        If Directory.Exists(wc_pasta) Then Return True
        Return False

    End Function

    ''' <summary>
    ''' Appends the modulo 11 digit from gera_digito_modulo11 and converts the result back to an
    ''' Integer. For example 7 gives "78" and then 78. Codes from 214748365 upward produce more than
    ''' Integer.MaxValue, so the conversion throws.
    ''' </summary>
    Public Function codigocompleto_modulo11(ByVal wn_codigo As Integer) As Integer
        Dim wn_res As Integer = 0

        Dim wc_valor As String = wn_codigo
        wc_valor = Trim(wc_valor)
        Dim wc_digito As String = gera_digito_modulo11(wc_valor)
        Dim wc_completo As String
        wc_completo = wc_valor & wc_digito
        wn_res = wc_completo
        Return wn_res

    End Function


    ''' <summary>
    ''' Uppercases by default and then replaces listed accented letters with plain ones and listed
    ''' symbols with a space, "e" or "-". For example "AÇÚCAR &amp; CIA" becomes "ACUCAR e CIA";
    ''' "&amp;" maps to lowercase "e" even in upper mode because the mapping runs after UCase.
    ''' Letters not in the list, such as À or Ü, pass through unchanged, and the lowercase cases
    ''' apply only when wl_upper is False.
    ''' </summary>
    Public Function acentos(ByVal wc_stringinicial As String, Optional ByVal wl_upper As Boolean = True) As String
        Dim wn_pos As Integer
        Dim wc_letra As String
        acentos = ""
        If wl_upper = True Then wc_stringinicial = UCase(wc_stringinicial)
        For wn_pos = 1 To Len(Trim(wc_stringinicial))
            wc_letra = Mid(wc_stringinicial, wn_pos, 1)

            ' Every character not named in a Case is appended unchanged.
            Select Case wc_letra
                '--- Letras ---
                Case "Á" : wc_letra = "A"
                Case "É" : wc_letra = "E"
                Case "Ê" : wc_letra = "E"
                Case "Í" : wc_letra = "I"
                Case "Ó" : wc_letra = "O"
                Case "Ú" : wc_letra = "U"
                Case "Ç" : wc_letra = "C"
                Case "Ã" : wc_letra = "A"
                Case "Õ" : wc_letra = "O"
                Case "á" : wc_letra = "a"
                Case "é" : wc_letra = "e"
                Case "í" : wc_letra = "i"
                Case "ó" : wc_letra = "o"
                Case "ú" : wc_letra = "u"
                Case "ç" : wc_letra = "c"
                Case "ã" : wc_letra = "a"
                Case "ô" : wc_letra = "o"
                Case "Ô" : wc_letra = "O"
                Case "ê" : wc_letra = "e"
                Case "â" : wc_letra = "a"
                Case "Â" : wc_letra = "A"
                Case "º" : wc_letra = "o"

                '--- Caracteres especiais e sinais de pontuação---------
                Case "&" : wc_letra = "e"
                Case "'" : wc_letra = " "
                Case "´" : wc_letra = " "
                Case "`" : wc_letra = " "
                Case "~" : wc_letra = " "
                Case "^" : wc_letra = " "
                Case "_" : wc_letra = "-"
                Case "|" : wc_letra = "-"
                Case "@" : wc_letra = " "
                Case "#" : wc_letra = " "
                Case "%" : wc_letra = " "
                Case "¨" : wc_letra = " "
                Case "ñ" : wc_letra = "n"
                Case "Ñ" : wc_letra = "N"
            End Select
            acentos = acentos & wc_letra
        Next
    End Function


    ''' <summary>
    ''' Like acentos, but it never changes case, keeps &amp;, @, #, _ and lowercase õ as they are,
    ''' and deletes % instead of turning it into a space.
    ''' </summary>
    Public Function acentosSMS(ByVal wc_stringinicial As String) As String
        Dim wn_pos As Integer
        Dim wc_letra As String
        acentosSMS = ""
        For wn_pos = 1 To Len(Trim(wc_stringinicial))
            wc_letra = Mid(wc_stringinicial, wn_pos, 1)

            Select Case wc_letra
                '--- Letras ---
                Case "Á" : wc_letra = "A"
                Case "É" : wc_letra = "E"
                Case "Ê" : wc_letra = "E"
                Case "Í" : wc_letra = "I"
                Case "Ó" : wc_letra = "O"
                Case "Ú" : wc_letra = "U"
                Case "Ç" : wc_letra = "C"
                Case "Ã" : wc_letra = "A"
                Case "Õ" : wc_letra = "O"
                Case "á" : wc_letra = "a"
                Case "é" : wc_letra = "e"
                Case "í" : wc_letra = "i"
                Case "ó" : wc_letra = "o"
                Case "ú" : wc_letra = "u"
                Case "ç" : wc_letra = "c"
                Case "ã" : wc_letra = "a"
                Case "ô" : wc_letra = "o"
                Case "Ô" : wc_letra = "O"
                Case "ê" : wc_letra = "e"
                Case "â" : wc_letra = "a"
                Case "Â" : wc_letra = "A"
                Case "º" : wc_letra = "o"

                '--- Caracteres especiais e sinais de pontuação---------
                Case "'" : wc_letra = " "
                Case "´" : wc_letra = " "
                Case "`" : wc_letra = " "
                Case "~" : wc_letra = " "
                Case "^" : wc_letra = " "
                Case "|" : wc_letra = "-"
                Case "¨" : wc_letra = " "
                Case "ñ" : wc_letra = "n"
                Case "Ñ" : wc_letra = "N"
                ' This maps % to an empty string, so it is removed rather than replaced.
                Case "%" : wc_letra = ""
            End Select
            acentosSMS = acentosSMS & wc_letra
        Next
    End Function
    ''' <summary>
    ''' Pads with spaces or cuts so the trimmed text is exactly wn_minimo characters. For example
    ''' "AB" with 4 gives "AB  " and "ABCDEF" with 4 gives "ABCD". No return type is declared, so
    ''' callers receive an Object.
    ''' </summary>
    Public Function stimp(ByVal wc_var As String, ByVal wn_minimo As Integer)
        Dim n1, n2 As Integer
        wc_var = Trim(wc_var)
        n2 = Len(wc_var)
        If n2 = wn_minimo Then Return wc_var
        If n2 > wn_minimo Then
            wc_var = Mid(wc_var, 1, wn_minimo)
            Return wc_var
        End If
        For n1 = n2 + 1 To wn_minimo
            wc_var = wc_var & " "
        Next
        Return wc_var
    End Function

    ''' <summary>
    ''' Builds wn_space spaces one at a time; zero or a negative count returns "".
    ''' </summary>
    Public Function spacen(ByVal wn_space As Integer) As String
        spacen = ""
        For i As Integer = 1 To wn_space
            spacen = spacen + " "
        Next

        Return spacen
    End Function

    ''' <summary>
    ''' Trim converts the integer to text with no padding and keeps a leading minus sign.
    ''' </summary>
    Public Function inteiro_para_string(ByVal wn_valor As Integer) As String
        Dim wc_valor As String = ""
        wc_valor = Trim(wn_valor)
        Return wc_valor
    End Function

    Public Function decimal_para_string(ByVal wn_valor As Single) As String
        'sempre retorna o formato com ponto decimal

        Dim wc_valor As String = ""
        ' "##0.00" always gives two decimals and no thousands grouping, so 1234.5 becomes
        ' "1234.50" or "1234,50" depending on the culture before the separator swap below.
        wc_valor = Format(Math.Round(wn_valor, 2), "##0.00")
        wc_valor = troca_virgula_por_ponto(wc_valor)
        Return wc_valor
    End Function


    ''' <summary>
    ''' Unlike decimal_para_string, "n2" adds group separators and keeps the current culture's
    ''' symbols, so 1234.5 gives "1,234.50" or "1.234,50" depending on culture.
    ''' </summary>
    Public Function decimal_para_string_nfce(ByVal wn_valor As Single) As String
        Dim wc_valor As String = ""
        wn_valor = Math.Round(wn_valor, 2)
        wc_valor = Format(wn_valor, "n2")
        Return wc_valor
    End Function

    Public Function decimal_para_string_4decimais(ByVal wn_valor As Single) As String
        'sempre retorna o formato com ponto decimal

        Dim wc_valor As String = ""
        ' Same as decimal_para_string with four decimals, so 1.5 gives "1.5000".
        wc_valor = Format(Math.Round(wn_valor, 4), "##0.0000")
        wc_valor = troca_virgula_por_ponto(wc_valor)
        Return wc_valor
    End Function

    Public Function decimal_para_string_4decimaisDIV100(ByVal wn_valor As Single) As String
        'sempre retorna o formato com ponto decimal

        Dim wc_valor As String = ""
        ' Divides by 100 before rounding, so 12.5 becomes 0.125 and is returned as "0.1250".
        wn_valor = wn_valor / 100
        wn_valor = Math.Round(wn_valor, 4)
        wc_valor = Format(wn_valor, "##0.0000")
        wc_valor = troca_virgula_por_ponto(wc_valor)
        Return wc_valor
    End Function

    ''' <summary>
    ''' Replaces every comma after trimming, so it suits text whose only comma is the decimal one;
    ''' "1,234.50" would become "1.234.50".
    ''' </summary>
    Public Function troca_virgula_por_ponto(ByVal wc_var As String) As String
        Dim n1 As Integer
        Dim wc_varaux As String = ""
        wc_var = Trim(wc_var)
        For n1 = 1 To Len(wc_var)
            If Mid(wc_var, n1, 1) = "," Then
                wc_varaux = wc_varaux & "."
            Else
                wc_varaux = wc_varaux & Mid(wc_var, n1, 1)
            End If
        Next
        Return wc_varaux
    End Function

    ''' <summary>
    ''' Builds yyMMdd by taking the last two digits of the four-digit year followed by zero-padded
    ''' month and day.
    ''' </summary>
    Public Function data_inverso(ByVal wd_data As Date) As String
        Dim wc_ano, wc_data As String
        wc_ano = strzeron(wd_data.Year, 4)
        wc_ano = Mid(wc_ano, 3, 2)
        wc_data = wc_ano & strzeron(wd_data.Month, 2) & strzeron(wd_data.Day, 2)
        Return wc_data
    End Function
    ''' <summary>
    ''' Reads a dd/MM/yyyy string by position and returns yyMMdd from characters 9-10, 4-5 and 1-2.
    ''' An empty input returns "".
    ''' </summary>
    Public Function data_inverso_string(ByVal wc_data As String) As String
        Dim wc_dataS As String = ""
        If wc_data <> "" Then
            wc_dataS = Mid(wc_data, 9, 2) & Mid(wc_data, 4, 2) & Mid(wc_data, 1, 2)
        End If
        Return wc_dataS
    End Function
    ''' <summary>
    ''' Always dd/MM/yyyy with zero padding, whatever the current culture.
    ''' </summary>
    Public Function data_string(ByVal wd_data As Date) As String
        Dim wc_ano, wc_data, wc_mes As String
        wc_ano = strzeron(wd_data.Year, 4)
        wc_mes = strzeron(wd_data.Month, 2)
        Dim wc_dia As String = strzeron(wd_data.Day, 2)
        wc_data = wc_dia & "/" & wc_mes & "/" & wc_ano
        Return wc_data
    End Function

    ''' <summary>
    ''' Despite the variable names, returns a three-letter Portuguese month abbreviation followed by
    ''' the last two digits of the year. For example month 03 with year digits 24 gives "MAR24". A
    ''' month outside 01-12 leaves only the year digits.
    ''' </summary>
    Public Function data_mes_ano(ByVal wc_data As String) As String
        'recebe data no padrao string mas que pega mes e ano apenas
        'dd/mm/yyyy
        Dim wc_ano As String = ""
        Dim wc_dia As String = Mid(wc_data, 9, 2)
        Dim wc_mes As String = Mid(wc_data, 4, 2)
        Dim wc_smes As String = ""

        Select Case wc_mes
            Case "01"
                wc_smes = "JAN"
            Case "02"
                wc_smes = "FEV"
            Case "03"
                wc_smes = "MAR"
            Case "04"
                wc_smes = "ABR"
            Case "05"
                wc_smes = "MAI"
            Case "06"
                wc_smes = "JUN"
            Case "07"
                wc_smes = "JUL"
            Case "08"
                wc_smes = "AGO"
            Case "09"
                wc_smes = "SET"
            Case "10"
                wc_smes = "OUT"
            Case "11"
                wc_smes = "NOV"
            Case "12"
                wc_smes = "DEZ"
        End Select

        wc_ano = wc_smes & wc_dia

        Return wc_ano
    End Function

    ''' <summary>
    ''' Returns MMyy from a dd/MM/yyyy string, for example month 03 and year digits 24 give "0324".
    ''' </summary>
    Public Function data_mes_ano_numerico(ByVal wc_data As String) As String
        'recebe data no padrao string mas que pega mes e ano apenas
        'dd/mm/yyyy
        Dim wc_ano As String = ""
        Dim wc_dia As String = Mid(wc_data, 9, 2)
        Dim wc_mes As String = Mid(wc_data, 4, 2)
        wc_ano = wc_mes & wc_dia
        Return wc_ano
    End Function

    ''' <summary>
    ''' Returns yy-M with the month's leading zero removed, so month 03 gives "24-3" and month 11
    ''' gives "24-11" for year digits 24.
    ''' </summary>
    Public Function data_ano_mes(ByVal wc_data As String) As String
        'recebe data no padrao string mas que pega mes e ano apenas
        'dd/mm/yyyy
        Dim wc_ano As String = ""
        Dim wc_dia As String = Mid(wc_data, 9, 2)
        Dim wc_mes As String = Mid(wc_data, 4, 2)

        If Mid(wc_mes, 1, 1) = "0" Then
            wc_mes = Mid(wc_mes, 2, 1)
        End If

        wc_ano = wc_dia & "-" & wc_mes

        Return wc_ano
    End Function

    ''' <summary>
    ''' Plain InStr test. An empty wc_texto counts as found because InStr returns the start position
    ''' for an empty search string. An empty or Nothing txtBox with a non-empty search string
    ''' returns False.
    ''' </summary>
    Public Function verificar_texto_existe_string(ByVal txtBox As String, ByVal wc_texto As String) As Boolean
        Try
            Dim wc_string As String = txtBox
            If InStr(wc_string, wc_texto) <> 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Exceptions from ShowForm are swallowed, so a failed splash never stops the caller;
    ''' fechar_aguardando closes whichever wait form is showing.
    ''' </summary>
    Public Function exibir_aguardando() As Boolean
        Try
            SplashScreenManager.ShowForm(GetType(frmAguardando))
        Catch ex As Exception
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Same as exibir_aguardando, but shows frmAguardandoRPE.
    ''' </summary>
    Public Function exibir_aguardando_rpe() As Boolean
        Try
            SplashScreenManager.ShowForm(GetType(frmAguardandoRPE))
        Catch ex As Exception
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Same as exibir_aguardando, but shows frmAguardandoSefaz.
    ''' </summary>
    Public Function exibir_aguardando_sefaz() As Boolean
        Try
            SplashScreenManager.ShowForm(GetType(frmAguardandoSefaz))
        Catch ex As Exception
        End Try
        Return True
    End Function


    ''' <summary>
    ''' Closes the current splash; errors are swallowed, so calling it when no splash is shown does
    ''' not throw.
    ''' </summary>
    Public Function fechar_aguardando() As Boolean
        Try
            SplashScreenManager.CloseForm()
        Catch ex As Exception
        End Try
        Return True
    End Function

    ''' <summary>
    ''' When the communicator is off it returns False and leaves the label untouched. Otherwise it
    ''' reads versao_servidor from parametros and shows "DESATUALIZADO" when that text differs from
    ''' the local version after trimming. A NULL value makes the string assignment throw, which ends
    ''' in False. No row gives Nothing, which compares as empty and so shows the outdated text
    ''' unless the local version is blank.
    ''' </summary>
    Public Function verifica_servidor_desatualizado() As Boolean
        If stLoja.comunicador = "N" Then Return False

        Dim wc_versao As String = ""
        Try
            Dim Sql_Local As New SqlCommand()
            Sql_Local.Connection = cnLoja
            Sql_Local.CommandText = "select versao_servidor from parametros"
            abrir_cnSQL(cnLoja)
            wc_versao = Sql_Local.ExecuteScalar
            fechar_cn(cnLoja)
            If Trim(VariaveisPublicas.wc_versao) <> Trim(wc_versao) Then
                frmIncial.lblVersao.Text = "DESATUALIZADO"
            Else
                frmIncial.lblVersao.Text = "Versão: " & VariaveisPublicas.wc_versao & " " & VariaveisPublicas.wc_release
            End If
            Return True
        Catch ex As Exception
            fechar_cn(cnLoja)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Normalises a typed or scanned product code. An empty code and "999999999" are rejected with
    ''' a message and return "". With wc_usar_codigo_proprio other than "S", and in most branches
    ''' below, the code becomes strzeron(Val(code), 13). Val stops at the first non-digit, so
    ''' "123-4" becomes "0000000000123", and values longer than 13 digits come back unpadded. The
    ''' layout is chosen by stLoja.sistema_anterior.
    ''' </summary>
    Public Function completar_codigo(ByVal wc_usar_codigo_proprio As String, ByVal wl_box As Boolean, ByVal wc_codigo As String) As String
        Dim wn_varaux As Double
        wc_codigo = Trim(wc_codigo)
        Dim wc_res As String = wc_codigo
        If wc_res = "" Then
            mensagem("Atenção!", "Informe o código do Produto.")
            Return ""
        End If
        If wc_res = "999999999" Then
            mensagem("Atenção!", "Código de produto inválido.")
            Return ""
        End If
        If wc_usar_codigo_proprio = "S" Then
            Select Case stLoja.sistema_anterior
                ' Layout 0 always pads to 13 digits.
                Case 0
                    ' caso codigo de fabrica (0) → completar com zeros
                    wc_res = strzeron(Val(wc_res), 13)
                ' Layout 1 pads when wl_box is set, when the code starts with "0" or when it is 12
                ' characters long; for example "789123456789" becomes "0789123456789". Other codes
                ' are kept as typed.
                Case 1
                    If wl_box = True Then
                        wc_res = strzeron(Val(wc_res), 13)
                    Else
                        ' elseif 0zzzzz99  → completar com zeros
                        If Mid(wc_res, 1, 1) = "0" Then
                            wc_res = strzeron(Val(wc_res), 13)
                        Else
                            ' elseif 1 + zzzzz99 → completar com zeros
                            If Len(wc_res) = 12 Then
                                wc_res = strzeron(Val(wc_res), 13)
                            End If
                        End If
                    End If

                ' Layouts 2 and 3 share these rules. A 12-character code not starting "000" is
                ' kept as typed; otherwise the layout 1 rules apply.
                Case 2
                    'elseif 0001zz999 → completar com zeros
                    If Len(wc_res) = 12 And Mid(wc_res, 1, 3) <> "000" Then
                        ' não faz nada que já esta certo
                    Else
                        If wl_box = True Then
                            wc_res = strzeron(Val(wc_res), 13)
                        Else
                            ' elseif 00 + 0001zz99 → completar com zeros
                            If Mid(wc_res, 1, 1) = "0" Then
                                wc_res = strzeron(Val(wc_res), 13)
                            Else
                                ' elseif 0 + 000z199 → completar com zeros
                                If Len(wc_res) = 12 Then
                                    wc_res = strzeron(Val(wc_res), 13)
                                End If
                            End If
                        End If
                    End If
                Case 3
                    'elseif 0001zz999 → completar com zeros
                    If Len(wc_res) = 12 And Mid(wc_res, 1, 3) <> "000" Then
                        ' não faz nada que já esta certo
                    Else
                        If wl_box = True Then
                            wc_res = strzeron(Val(wc_res), 13)
                        Else
                            ' elseif 00 + 0001zz99 → completar com zeros
                            If Mid(wc_res, 1, 1) = "0" Then
                                wc_res = strzeron(Val(wc_res), 13)
                            Else
                                ' elseif 0 + 000z199 → completar com zeros
                                If Len(wc_res) = 12 Then
                                    wc_res = strzeron(Val(wc_res), 13)
                                End If
                            End If
                        End If
                    End If
                ' A 14-character code loses its first character before padding, so
                ' "17891234567890" becomes "7891234567890".
                Case 4
                    ' retirar a primeira posição se o tamanho for 14
                    If Len(wc_res) = 14 Then
                        wc_res = Mid(wc_res, 2, 13)
                    End If
                    'completa com zeros
                    wc_res = strzeron(Val(wc_res), 13)

                ' A 14-character code loses its last character before padding.
                Case 5
                    ' retirar a ultima posição se o tamanho for 14
                    If Len(wc_res) = 14 Then
                        wc_res = Mid(wc_res, 1, 13)
                    End If
                    'completa com zeros
                    wc_res = strzeron(Val(wc_res), 13)
                ' A code of exactly 15 characters is kept as typed; any other length ends up as
                ' the numeric value padded to 13 digits.
                Case 6
                    If Len(wc_res) <> 15 Then ' diferente de 15 complete com zeros
                        wc_res = strzeron(Val(wc_res), 13)
                        If Len(wc_res) = 12 And Mid(wc_res, 1, 3) <> "000" Then
                            ' não faz nada que já esta certo
                        Else
                            If wl_box = True Then
                                wc_res = strzeron(Val(wc_res), 13)
                            Else
                                ' elseif 00 + 0001zz99 → completar com zeros
                                If Mid(wc_res, 1, 1) = "0" Then
                                    wc_res = strzeron(Val(wc_res), 13)
                                Else
                                    ' elseif 0 + 000z199 → completar com zeros
                                    If Len(wc_res) = 12 Then
                                        wc_res = strzeron(Val(wc_res), 13)
                                    End If
                                End If
                            End If
                        End If
                    End If

                ' A 13-character code not starting "00" is cut to its first 12 characters. A
                ' 13-character code starting "00" is kept as typed, and other lengths are padded.
                Case 7
                    If Len(wc_res) = 13 Then
                        If Mid(wc_res, 1, 2) <> "00" Then
                            wc_res = Mid(wc_res, 1, 12)
                        End If
                    Else
                        'complete com zeros
                        wc_res = strzeron(Val(wc_res), 13)
                    End If
                ' Kept as typed are 12-character codes not starting "00000" and all 14-character
                ' codes. The rest are padded when wl_box is set, when they start with "0" or when
                ' they are 12 long, and otherwise kept as typed.
                Case 8
                    If Len(wc_res) = 12 And Mid(wc_res, 1, 5) <> "00000" Then
                        ' não faz nada que já esta certo
                    Else
                        If Not Len(wc_res) = 14 Then
                            If wl_box = True Then
                                wc_res = strzeron(Val(wc_res), 13)
                            Else
                                ' elseif 00 + 0001zz99 → completar com zeros
                                If Mid(wc_res, 1, 1) = "0" Then
                                    wc_res = strzeron(Val(wc_res), 13)
                                Else
                                    ' elseif 0 + 000z199 → completar com zeros
                                    If Len(wc_res) = 12 Then
                                        wc_res = strzeron(Val(wc_res), 13)
                                    End If
                                End If
                            End If
                        End If
                    End If
                ' A code of exactly 16 characters is kept as typed; others are padded to 13
                ' digits.
                Case 9
                    If Len(wc_res) <> 16 Then
                        wc_res = strzeron(Val(wc_res), 13)
                        If Len(wc_res) = 12 And Mid(wc_res, 1, 3) <> "000" Then
                            ' não faz nada que já esta certo
                        Else
                            If wl_box = True Then
                                wc_res = strzeron(Val(wc_res), 13)
                            Else
                                ' elseif 00 + 0001zz99 → completar com zeros
                                If Mid(wc_res, 1, 1) = "0" Then
                                    wc_res = strzeron(Val(wc_res), 13)
                                Else
                                    ' elseif 0 + 000z199 → completar com zeros
                                    If Len(wc_res) = 12 Then
                                        wc_res = strzeron(Val(wc_res), 13)
                                    End If
                                End If
                            End If
                        End If
                    End If
                ' Pads when wl_box is set, when the code starts with "00" or when it is 12 long;
                ' otherwise the code is kept as typed.
                Case 10
                    If wl_box = True Then
                        wc_res = strzeron(Val(wc_res), 13)
                    Else
                        If Mid(wc_res, 1, 2) = "00" Then
                            wc_res = strzeron(Val(wc_res), 13)
                        Else
                            If Len(wc_res) = 12 Then
                                wc_res = strzeron(Val(wc_res), 13)
                            End If
                        End If
                    End If
                ' After padding, a code starting with "1" is replaced by characters 4 to 12 read
                ' as a number, which drops leading zeros. For example "1000012345678" gives
                ' "001234567" and then "1234567".
                Case 11
                    'else if 001154701000 → completar com zeros caso contrario faz esta tranformação
                    'inicio (1)
                    'truncamento (4 até 12 nove posições) 
                    wc_res = strzeron(Val(wc_res), 13)
                    If Mid(wc_res, 1, 1) = "1" Then
                        wn_varaux = Val(Mid(wc_res, 4, 9))
                        wc_res = wn_varaux.ToString
                        wc_res = Trim(wc_res)
                    End If

                ' A 13-character code not starting "000" keeps characters 2-12, so "7891234567895"
                ' gives "89123456789". A 12-character code not starting "00" keeps characters
                ' 2-12. Everything else is padded.
                Case 12
                    If Len(wc_res) = 13 Then
                        If Mid(wc_res, 1, 3) <> "000" Then
                            wc_res = Mid(wc_res, 2, 11)
                        End If
                    Else
                        If Len(wc_res) = 12 And Mid(wc_res, 1, 2) <> "00" Then
                            wc_res = Mid(wc_res, 2, 11)
                        Else
                            wc_res = strzeron(Val(wc_res), 13)
                        End If
                    End If
                ' Codes with "-" at position 6 are kept as typed; otherwise only codes starting
                ' "000" are re-padded to 13 digits.
                Case 13
                    If Mid(wc_res, 6, 1) <> "-" Then
                        If Mid(wc_res, 1, 3) = "000" Then
                            wc_res = strzeron(Val(wc_res), 13)
                        End If
                    End If


                ' 12-character codes not starting "00000" and all 14-character codes are kept as
                ' typed. An 8-character code not starting "00" is padded when wl_box is set or it
                ' starts with "0", and otherwise kept, as is any 8-character code starting "00".
                ' Other lengths follow the box, leading-zero and 12-length rules.
                Case 14
                    '106106-5 1060161065 1060106-5
                    If Len(wc_res) = 12 And Mid(wc_res, 1, 5) <> "00000" Then
                        ' não faz nada que já esta certo
                    Else
                        If Not Len(wc_res) = 14 And Not Len(wc_res) = 8 Then
                            If wl_box = True Then
                                wc_res = strzeron(Val(wc_res), 13)
                            Else
                                ' elseif 00 + 0001zz99 → completar com zeros
                                If Mid(wc_res, 1, 1) = "0" Then
                                    wc_res = strzeron(Val(wc_res), 13)
                                Else
                                    ' elseif 0 + 000z199 → completar com zeros
                                    If Len(wc_res) = 12 Then
                                        wc_res = strzeron(Val(wc_res), 13)
                                    End If
                                End If
                            End If
                        Else
                            If Len(wc_res) = 8 Then
                                If Mid(wc_res, 1, 2) <> "00" Then
                                    If wl_box = True Then
                                        wc_res = strzeron(Val(wc_res), 13)
                                    Else
                                        ' elseif 00 + 0001zz99 → completar com zeros
                                        If Mid(wc_res, 1, 1) = "0" Then
                                            wc_res = strzeron(Val(wc_res), 13)
                                        Else
                                            ' elseif 0 + 000z199 → completar com zeros
                                            If Len(wc_res) = 12 Then
                                                wc_res = strzeron(Val(wc_res), 13)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If


                ' A 13-character code not starting "000" is cut to its first 12 characters. A
                ' 13-character code starting "000" is kept as typed, and other lengths are padded.
                Case 15
                    If Len(wc_res) = 13 Then
                        If Mid(wc_res, 1, 3) <> "000" Then
                            wc_res = Mid(wc_res, 1, 12)
                        End If
                    Else
                        wc_res = strzeron(Val(wc_res), 13)
                    End If

                ' Only 12-character codes starting "000" are padded; every other code is kept as
                ' typed.
                Case 16
                    If Len(wc_res) = 12 Then
                        If Mid(wc_res, 1, 3) = "000" Then
                            wc_res = strzeron(Val(wc_res), 13)
                        End If
                    End If

                ' 100 always pads, 101 keeps the trimmed code, and any unlisted layout pads.
                Case 100
                    wc_res = strzeron(Val(wc_res), 13)
                Case 101
                    wc_res = wc_res
                Case Else
                    wc_res = strzeron(Val(wc_res), 13)
            End Select
        Else
            'completa zeros a esquerda 
            wc_res = strzeron(Val(wc_res), 13)
        End If
        Return wc_res
    End Function
    ''' <summary>
    ''' Layouts 0 and 1 give False and every other layout gives True; it reads only
    ''' stLoja.sistema_anterior.
    ''' </summary>
    Public Function marca_box_produto() As Boolean
        Dim wl_res As Boolean = False
        Select Case stLoja.sistema_anterior
            Case 0
                wl_res = False
            Case 1
                wl_res = False
            Case Else
                wl_res = True
        End Select
        Return wl_res


    End Function

    ''' <summary>
    ''' Removes every dot and converts the rest to an Integer implicitly, so "1.234" gives 1234.
    ''' Empty or non-numeric text throws InvalidCastException to the caller.
    ''' </summary>
    Public Function valor_numerico(ByVal wc_var As String) As Integer
        Dim n1, n2 As Integer
        Dim wc_varaux As String = ""
        n2 = Len(wc_var)
        For n1 = 1 To n2
            If Mid(wc_var, n1, 1) <> "." Then
                wc_varaux = wc_varaux & Mid(wc_var, n1, 1)
            End If
        Next
        Dim wn_retorno As Integer = wc_varaux
        Return wn_retorno

    End Function

    ''' <summary>
    ''' Counts processes with the current process name, this one included, so True means at least
    ''' one other copy is running under that name.
    ''' </summary>
    Public Function VerificaInstancia() As Boolean

        Dim currentInstance As Integer = System.Diagnostics.Process.GetProcessesByName(
        System.Diagnostics.Process.GetCurrentProcess.ProcessName).Length

        VerificaInstancia = CBool(currentInstance > 1)

    End Function

    ''' <summary>
    ''' Looks for the newest register with status 0 for the station. Any row found means open,
    ''' because the query already filters on that status. On success it always overwrites
    ''' stLoja.caixaaberto and codigocaixa and stMensagemCaixa's dates and option. With no row these
    ''' become False, 0 and today. A query error shows a dialog, returns False and leaves those
    ''' globals unchanged.
    ''' </summary>
    Public Function verifica_caixa_aberto(ByVal wc_estacao As String) As Boolean
        Dim wl_res As Boolean = False
        Dim wn_codigo As Integer = 0
        Dim wd_dtabre As Date = Today
        Dim sql_venda_caixa As New SqlCommand()
        sql_venda_caixa.Connection = cnLoja
        sql_venda_caixa.CommandText = "select top 1 cod_status,codigo,dtabre from venda_caixa where estacao=@pestacao and cod_status=0 order by codigo desc"
        sql_venda_caixa.Parameters.Add("pestacao", SqlDbType.VarChar)
        sql_venda_caixa.Parameters("pestacao").Value = wc_estacao
        Dim wn_status As Integer
        Try
            abrir_cnSQL(cnLoja)
            Dim leitorx As SqlDataReader
            leitorx = sql_venda_caixa.ExecuteReader
            If leitorx.Read() Then
                wn_status = leitorx.GetInt32(0)
                If wn_status = 0 Then wl_res = True
                wn_codigo = leitorx.GetInt32(1)
                ' The opening date is assigned through implicit conversion, so a NULL dtabre would
                ' throw and take the error path.
                wd_dtabre = leitorx.GetValue(2)
            End If
            fechar_cn(cnLoja)
            stLoja.caixaaberto = wl_res
            stLoja.codigocaixa = wn_codigo
            stMensagemCaixa.data_caixa = wd_dtabre
            stMensagemCaixa.data_operacao = Today
            stMensagemCaixa.opcao = 0
            Return wl_res
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Exact, case-sensitive match on the logged user's description text.
    ''' </summary>
    Public Function adm_provisorio() As Boolean
        If stUsuario.descricao = "ADM PROVISÓRIO" Then Return True
        Return False
    End Function


    ''' <summary>
    ''' Expects the masked form 000.000.000-00. It takes characters 1-3, 5-7, 9-11 and 13-14, so an
    ''' unmasked 11-digit string collapses to 9 digits and fails the length test. Each check digit
    ''' is a weighted sum reduced mod 11 and turned into a digit; for example, a first sum of 162
    ''' leaves 8 and gives digit 3.
    ''' </summary>
    Public Function Valida_CPF(ByVal CPF As String) As Boolean
        Dim CalcSoma As Integer
        Dim CalcDig As Integer
        Dim Cont As Integer

        Valida_CPF = False

        ' Só deixar números; espaços, zeros à esquerda, pontos etc...
        CPF = Mid$(CPF, 1, 3) & Mid$(CPF, 5, 3) & Mid$(CPF, 9, 3) & Mid$(CPF, 13, 2)

        ' Garantir tamanho
        If Len(CPF) <> 11 Then
            Exit Function
        End If

        '------------------------------
        ' Validando o primeiro dígito
        '------------------------------
        CalcSoma = 0

        For Cont = 1 To 9
            ' First digit: the nine body digits are weighted 10 down to 2 from the left.
            CalcSoma += (Val(Mid$(CPF, Cont, 1)) * (11 - Cont))
        Next

        ' 11 minus the remainder; the next line turns 10 or 11, from remainders 1 or 0, into 0.
        CalcDig = 11 - (CalcSoma - Int(CalcSoma / 11) * 11)
        If (CalcDig = 10) Or (CalcDig = 11) Then
            CalcDig = 0
        End If

        If CalcDig <> Val(Mid$(CPF, 10, 1)) Then
            Exit Function
        End If

        '-----------------------------
        ' Validando o segundo dígito
        '-----------------------------
        CalcSoma = 0

        For Cont = 1 To 10
            ' Second digit: the ten digits including the first check digit are weighted 11 down to
            ' 2.
            CalcSoma += (Val(Mid$(CPF, Cont, 1)) * (12 - Cont))
        Next

        CalcDig = 11 - (CalcSoma - Int(CalcSoma / 11) * 11)

        If (CalcDig = 10) Or (CalcDig = 11) Then
            CalcDig = 0
        End If

        If CalcDig <> Val(Mid$(CPF, 11, 1)) Then
            Exit Function
        End If

        Valida_CPF = True
    End Function

    ''' <summary>
    ''' Expects the masked form 00.000.000/0000-00 and picks 14 digits by position; an all-zero
    ''' value is rejected by Val &gt; 0. If only the root 00.000.000 is given, the pick yields 8
    ''' digits, checked by the first branch below. Any other length returns False.
    ''' </summary>
    Public Function Valida_CNPJ(ByVal cnpj As String) As Boolean
        '' Rotina que valida o CNPJ
        cnpj = Mid$(cnpj, 1, 2) & Mid$(cnpj, 4, 3) & Mid$(cnpj, 8, 3) & Mid$(cnpj, 12, 4) & Mid$(cnpj, 17, 2)
        Valida_CNPJ = False
        If Len(cnpj) = 8 And Val(cnpj) > 0 Then
            Dim A, B, C, D
            '' CNPJ de filial
            A = 0 ' A := soma de numero x peso
            B = 0 ' B := todos os numeros, exceto o ultimo , somados entre si
            C = 0
            For D = 1 To 7
                A = Val(Mid(cnpj, D, 1))
                ' Root rule: digits at odd positions are doubled, and a two-digit product counts
                ' as the sum of its digits, so 7 becomes 14 and adds 1 + 4 = 5. For example digits
                ' 1,1,2,2,2,3,3 add to 22, so the eighth digit must be 10 - 2 = 8.
                If D Mod 2 <> 0 Then A = A * 2
                If A > 9 Then
                    B = B + Int(A / 10) + A Mod 10
                Else
                    B = B + A
                End If
            Next
            C = IIf(B Mod 10 <> 0, 10 - (B Mod 10), 0)
            Valida_CNPJ = C = Val(Mid(cnpj, 8, 1))
        Else
            If Len(cnpj) = 14 And Val(cnpj) > 0 Then
                Dim A, B, C, D, E
                '' CGC de Matriz
                A = 0 ' A := soma de numero x peso
                B = 0
                C = 0
                D = 0
                E = 5
                For B = 1 To 12
                    ' Full number: the first 12 digits are weighted 5,4,3,2,9,...,2. A remainder
                    ' mod 11 below 2 gives 0, otherwise 11 - remainder; for example a sum of 102
                    ' leaves 3 and requires 8 as the 13th digit.
                    A = A + Val(Mid(cnpj, B, 1)) * E
                    E = IIf(E > 2, E - 1, 9)
                Next
                A = A Mod 11
                C = IIf(A > 1, 11 - A, 0)
                A = 0
                B = 0
                E = 6
                For B = 1 To 13
                    ' The second check digit repeats the rule over 13 digits with weights starting
                    ' at 6, so it includes the first check digit.
                    A = A + Val(Mid(cnpj, B, 1)) * E
                    E = IIf(E > 2, E - 1, 9)
                Next
                A = A Mod 11
                D = IIf(A > 1, 11 - A, 0)
                Valida_CNPJ = C = Val(Mid(cnpj, 13, 1)) And D = Val(Mid(cnpj, 14, 1))
            Else
                Valida_CNPJ = False
            End If
        End If
    End Function

    ''' <summary>
    ''' Matches a local part of letters, digits, _, - and . followed by a domain or a bracketed IP.
    ''' The last label must be 2-4 letters or 1-3 digits, so longer endings are rejected. Empty text
    ''' passes only when wl_permitirvazio is True; Nothing also counts as empty in that test.
    ''' </summary>
    Public Function validar_mail(ByVal wc_mail As String, ByVal wl_permitirvazio As Boolean) As Boolean
        Dim pattern As String = "^([a-zA-Z0-9_\-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([a-zA-Z0-9\-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$"

        Dim reg As Regex = New Regex(pattern)
        If wl_permitirvazio = True Then
            If wc_mail = "" Then
                Return True
            End If
        End If
        If reg.IsMatch(wc_mail) Then
            Return True
        End If
        Return False
    End Function


    ''' <summary>
    ''' When "S" it shows both the notice frame and this button; otherwise it hides only the button
    ''' and lets verificar_exibicao_painel_lateral decide the frame. The four functions that follow
    ''' use the same pattern for their own buttons.
    ''' </summary>
    Public Function exibir_aviso_nfependente(ByVal wc_simnao As String) As Boolean

        If wc_simnao = "S" Then
            frmIncial.fraAvisosComunicacao.Visible = True
            frmIncial.cmdNotasPendentesEmissao.Visible = True
        Else
            frmIncial.cmdNotasPendentesEmissao.Visible = False
        End If
        verificar_exibicao_painel_lateral()
        Return True

    End Function

    ''' <summary>
    ''' Same show-or-hide pattern for the price notice button.
    ''' </summary>
    Public Function exibir_aviso_preco(ByVal wc_simnao As String) As Boolean

        If wc_simnao = "S" Then
            frmIncial.fraAvisosComunicacao.Visible = True
            frmIncial.cmdAvisoPreco.Visible = True
        Else
            frmIncial.cmdAvisoPreco.Visible = False
        End If
        verificar_exibicao_painel_lateral()
        Return True
    End Function
    ''' <summary>
    ''' Same show-or-hide pattern for the transfer notice button.
    ''' </summary>
    Public Function exibir_aviso_transferencia(ByVal wc_simnao As String) As Boolean

        If wc_simnao = "S" Then
            frmIncial.fraAvisosComunicacao.Visible = True
            frmIncial.cmdAvisoTransferencia.Visible = True
        Else
            frmIncial.cmdAvisoTransferencia.Visible = False
        End If
        verificar_exibicao_painel_lateral()
        Return True
    End Function
    ''' <summary>
    ''' Same show-or-hide pattern for the open customer order notice button.
    ''' </summary>
    Public Function exibir_aviso_pedidocliente(ByVal wc_simnao As String) As Boolean

        If wc_simnao = "S" Then
            frmIncial.fraAvisosComunicacao.Visible = True
            frmIncial.cmdAvisoPedidoAberto.Visible = True
        Else
            frmIncial.cmdAvisoPedidoAberto.Visible = False
        End If
        verificar_exibicao_painel_lateral()
        Return True
    End Function
    ''' <summary>
    ''' Same show-or-hide pattern for the exchange approval button.
    ''' </summary>
    Public Function exibir_aviso_vistartrocas(ByVal wc_simnao As String) As Boolean

        If wc_simnao = "S" Then
            frmIncial.fraAvisosComunicacao.Visible = True
            frmIncial.cmdVistarTrocas.Visible = True
        Else
            frmIncial.cmdVistarTrocas.Visible = False
        End If
        verificar_exibicao_painel_lateral()
        Return True
    End Function

    ''' <summary>
    ''' Switches the communicate button's caption and enabled state without touching the notice
    ''' buttons; the frame is still recalculated afterwards.
    ''' </summary>
    Public Function exibir_aviso_pausa_comunicacao(ByVal wc_simnao As String) As Boolean

        If wc_simnao = "S" Then
            frmIncial.cmdComunicacao.Text = "Comunicação - EM PAUSA"
            frmIncial.cmdComunicacao.Enabled = False
        Else
            frmIncial.cmdComunicacao.Text = "Comunicar"
            frmIncial.cmdComunicacao.Enabled = True
        End If
        verificar_exibicao_painel_lateral()
        Return True
    End Function

    ''' <summary>
    ''' Hides the notice frame only when all five notice buttons are hidden, and shows it otherwise;
    ''' the communicate button is not part of this check.
    ''' </summary>
    Public Function verificar_exibicao_painel_lateral() As Boolean

        Dim wbl_avisotransferencia, wbl_avisopedidoaberto As Boolean
        Dim wbl_avisotroca, wbl_avisopreco, wbl_avisonap As Boolean

        wbl_avisotransferencia = frmIncial.cmdAvisoTransferencia.Visible
        wbl_avisopedidoaberto = frmIncial.cmdAvisoPedidoAberto.Visible
        wbl_avisotroca = frmIncial.cmdVistarTrocas.Visible
        wbl_avisopreco = frmIncial.cmdAvisoPreco.Visible
        wbl_avisonap = frmIncial.cmdNotasPendentesEmissao.Visible

        If wbl_avisotransferencia = False And wbl_avisopedidoaberto = False And wbl_avisotroca = False And wbl_avisopreco = False And wbl_avisonap = False Then
            frmIncial.fraAvisosComunicacao.Visible = False

        Else
            frmIncial.fraAvisosComunicacao.Visible = True

        End If

        Return True
    End Function


    ''' <summary>
    ''' True marks a key outside the allowed set. Digits, letters when wl_letras is set, and
    ''' backspace (code 8) return False; every other key returns True, and so does '.' (code 46),
    ''' which passes the first test and is caught by the next. Char.IsNumber also accepts Unicode
    ''' numerals beyond 0-9.
    ''' </summary>
    Public Function so_numeros_dev(ByVal mye As System.Windows.Forms.KeyPressEventArgs, ByVal mytext As TextEdit, Optional ByVal wl_letras As Boolean = False) As Boolean
        If wl_letras = True Then
            If Char.IsNumber(mye.KeyChar) = False And Char.IsLetter(mye.KeyChar) = False And Convert.ToInt32(mye.KeyChar) <> 8 And Convert.ToInt32(mye.KeyChar) <> 46 Then
                Return True
            Else
                If mye.KeyChar = "." Then Return True
                Return False
            End If
        Else
            If Char.IsNumber(mye.KeyChar) = False And Convert.ToInt32(mye.KeyChar) <> 8 And Convert.ToInt32(mye.KeyChar) <> 46 Then
                Return True
            Else
                If mye.KeyChar = "." Then Return True
                Return False
            End If
        End If
    End Function
    ''' <summary>
    ''' Same key rule as so_numeros_dev without the letters option: digits and backspace return
    ''' False and everything else, '.' included, returns True.
    ''' </summary>
    Public Function so_numeros_dev_button(ByVal mye As System.Windows.Forms.KeyPressEventArgs) As Boolean
        If Char.IsNumber(mye.KeyChar) = False And Convert.ToInt32(mye.KeyChar) <> 8 And Convert.ToInt32(mye.KeyChar) <> 46 Then
            Return True
        Else
            If mye.KeyChar = "." Then Return True
            Return False
        End If
    End Function
    ''' <summary>
    ''' False when the grid has no rows or the focused handle is negative, which is the case for no
    ''' focus and for DevExpress group rows.
    ''' </summary>
    Public Function linha_valida(ByVal griddev As GridView) As Boolean
        If griddev.RowCount = 0 Then Return False
        If griddev.FocusedRowHandle < 0 Then Return False
        Return True
    End Function
    ''' <summary>
    ''' Converts the focused grid handle to the bound data source's row index, so the result indexes
    ''' the underlying DataTable even when the grid is sorted or filtered; call linha_valida first.
    ''' </summary>
    Public Function wn_linhadev(ByVal griddev As GridView) As Integer
        wn_linhadev = griddev.GetDataSourceRowIndex(griddev.FocusedRowHandle)
    End Function
    ''' <summary>
    ''' Makes sure the DataSet has a table with that name. An existing table has its rows cleared
    ''' unless wl_limpar is False, and Clear keeps its columns; a new table is added with no
    ''' columns.
    ''' </summary>
    Public Function criar_tabela(ByVal wc_nometabela As String, ByVal dsAux As DataSet, Optional ByVal wl_limpar As Boolean = True) As Boolean
        If dsAux.Tables.Contains(wc_nometabela) = True Then
            If wl_limpar Then dsAux.Tables(wc_nometabela).Clear()
        Else
            Dim tbAux As New DataTable
            tbAux.TableName = wc_nometabela
            dsAux.Tables.Add(tbAux)
        End If
        Return True
    End Function
    ''' <summary>
    ''' Opens only when the state is not Open, so calling it on an already open connection does
    ''' nothing.
    ''' </summary>
    Public Function abrir_cnSQL(ByRef localCN As SqlClient.SqlConnection) As Boolean
        If localCN.State <> ConnectionState.Open Then localCN.Open()
        Return True
    End Function
    Public Function abrir_cnOLE(ByRef localCN As OleDbConnection) As Boolean
        If localCN.State <> ConnectionState.Open Then localCN.Open()
        Return True
    End Function
    ''' <summary>
    ''' Closes only an open connection. Many helpers here call it on cnLoja before returning, which
    ''' would end any transaction a caller had begun on it.
    ''' </summary>
    Public Function fechar_cn(ByRef localCN As SqlClient.SqlConnection) As Boolean
        If localCN.State = ConnectionState.Open Then localCN.Close()
        Return True
    End Function
    Public Function fechar_cnOLE(ByRef localCN As OleDbConnection) As Boolean
        If localCN.State = ConnectionState.Open Then localCN.Close()
        Return True
    End Function

    ''' <summary>
    ''' Passes the text through the module-level wc_mensagem_* fields, marked red and titled "Erro",
    ''' and then opens frmMensagem modally; the fields must be set before ShowDialog.
    ''' </summary>
    Public Function erro_comum(ByVal wc_corpo As String) As Boolean
        wc_mensagem_corpo = wc_corpo
        wc_mensagem_titulo = "Erro"
        wc_mensagem_cor = "vermelho"
        wc_mensagem_copia = ""
        frmMensagem.ShowDialog()
        Return True

    End Function
    ''' <summary>
    ''' Same hand-off as erro_comum, with the caller's title, blue colour and an empty copy text.
    ''' </summary>
    Public Function mensagem(ByVal wc_titulo As String, ByVal wc_corpo As String) As Boolean
        wc_mensagem_corpo = wc_corpo
        wc_mensagem_titulo = wc_titulo
        wc_mensagem_cor = "azul"
        wc_mensagem_copia = ""
        frmMensagem.ShowDialog()
        Return True
    End Function

    ''' <summary>
    ''' Also passes wc_copia and uses frmMensagemAtualiza instead of frmMensagem.
    ''' </summary>
    Public Function mensagem_copia(ByVal wc_titulo As String, ByVal wc_corpo As String, ByVal wc_copia As String) As Boolean
        wc_mensagem_corpo = wc_corpo
        wc_mensagem_titulo = wc_titulo
        wc_mensagem_cor = "azul"
        wc_mensagem_copia = wc_copia
        frmMensagemAtualiza.ShowDialog()
        Return True
    End Function

    ''' <summary>
    ''' Clears wl_mensagem_confirma before showing frmConfirma and returns it afterwards, so closing
    ''' the dialog without anything setting it gives False.
    ''' </summary>
    Public Function confirma(ByVal wc_titulo As String, ByVal wc_corpo As String) As Boolean
        wc_mensagem_corpo = wc_corpo
        wc_mensagem_titulo = wc_titulo
        wl_mensagem_confirma = False
        wc_mensagem_cor = "azul"
        frmConfirma.ShowDialog()
        Return wl_mensagem_confirma
    End Function

    ''' <summary>
    ''' HH:mm:ss on a 24-hour clock, each part zero-padded by strzeron.
    ''' </summary>
    Public Function hora_minuto_segundo() As String
        hora_minuto_segundo = ""
        hora_minuto_segundo = strzeron(Hour(Now()), 2) & ":" & strzeron(Minute(Now()), 2) _
        & ":" & strzeron(Second(Now()), 2)
    End Function
    ''' <summary>
    ''' HH:mm on a 24-hour clock, zero-padded.
    ''' </summary>
    Public Function hora_minuto() As String
        hora_minuto = ""
        hora_minuto = strzeron(Hour(Now()), 2) & ":" & strzeron(Minute(Now()), 2)
    End Function

    ''' <summary>
    ''' Left-pads the number with zeros to wn_len characters, so 7 with 2 gives "07". A number
    ''' already longer is returned unchanged, so 123 with 2 gives "123". The minus sign counts
    ''' toward the length, so -5 with 3 gives "0-5".
    ''' </summary>
    Public Function strzeron(ByVal wc_var As Long, ByVal wn_len As Byte) As String
        Dim n1 As Byte
        strzeron = ""
        Dim wc_variavel As String = wc_var.ToString

        If Len(wc_variavel) > wn_len Then
            Return wc_variavel
        End If
        n1 = wn_len - Len(Trim(Str(wc_var)))
        For n1 = 1 To wn_len - Len(Trim(Str(wc_var)))
            strzeron = strzeron & "0"
        Next
        strzeron = strzeron & Trim(wc_var)
        Return strzeron
    End Function

    ''' <summary>
    ''' Rebuilds the date from its day, month and year, which gives midnight of the same day.
    ''' </summary>
    Public Function data_sem_hora(ByVal wd_data As Date) As Date
        Dim wc_data As String
        Dim wd_resultado As Date

        wc_data = strzeron(wd_data.Day, 2) & "/" & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)
        wd_resultado = DateTime.ParseExact(wc_data, "dd/MM/yyyy", Nothing)
        Return wd_resultado

    End Function

    ''' <summary>
    ''' Subtracts Day - 1 days, which keeps the original time of day.
    ''' </summary>
    Public Function primeiro_dia(ByVal dtDate As Date) As Date
        'retornar primeiro dia do mes
        Dim wd_data As Date
        wd_data = dtDate
        wd_data = wd_data.AddDays(-(wd_data.Day - 1))
        Return wd_data
    End Function
    ''' <summary>
    ''' Takes the first of the month at midnight, adds a month, then subtracts that date's day of 1,
    ''' giving the last day of the original month, for example 29 for February in a leap year.
    ''' </summary>
    Public Function ultimo_dia(ByVal dtDate As Date) As Date
        'retornar ultimo dia do mes
        Dim wd_data As New Date(dtDate.Year, dtDate.Month, 1)
        wd_data = wd_data.AddMonths(1)
        wd_data = wd_data.AddDays(-wd_data.Day)
        Return wd_data
    End Function

    ''' <summary>
    ''' "g" is the current culture's short date plus short time.
    ''' </summary>
    Public Function data_completa() As String
        Return Format(Now(), "g")
    End Function

    ''' <summary>
    ''' dd/MM/yyyy with zero padding, the same output as data_string.
    ''' </summary>
    Public Function format_data(ByVal wd_data As Date) As String
        Dim wc_data As String
        wc_data = strzeron(wd_data.Day, 2) & "/" & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)
        Return wc_data
    End Function
    ''' <summary>
    ''' Scans the rows in order and returns the return column of the first row whose key column
    ''' equals wn_valor, or "" when none does. Unlike the variants below it has no Try, so a wrong
    ''' column name throws to the caller.
    ''' </summary>
    Public Function find_dataset(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wn_valor As Integer) As String
        Dim n1 As Integer
        Dim wc_retorno As String = ""

        For n1 = 0 To tbTabela.Rows.Count - 1
            Dim drw As DataRow
            drw = tbTabela.Rows(n1)
            If drw(wc_campoprocura) = wn_valor Then
                wc_retorno = drw(wc_camporetorno)
                Exit For
            End If
            drw = Nothing
        Next
        Return wc_retorno
    End Function
    ''' <summary>
    ''' Integer variant; any error during the scan is swallowed and leaves the result at 0.
    ''' </summary>
    Public Function find_dataset_int(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wn_valor As Integer) As Integer
        Dim n1 As Integer
        Dim wn_ret As Integer = 0
        Try
            For n1 = 0 To tbTabela.Rows.Count - 1
                Dim drw As DataRow
                drw = tbTabela.Rows(n1)
                If drw(wc_campoprocura) = wn_valor Then
                    wn_ret = drw(wc_camporetorno)
                    Exit For
                End If
                drw = Nothing
            Next
        Catch ex As Exception
        End Try

        Return wn_ret
    End Function
    ''' <summary>
    ''' Single variant; any error during the scan leaves the result at 0.
    ''' </summary>
    Public Function find_dataset_dec(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wn_valor As Integer) As Single
        Dim n1 As Integer
        Dim wn_ret As Single = 0

        Try
            For n1 = 0 To tbTabela.Rows.Count - 1
                Dim drw As DataRow
                drw = tbTabela.Rows(n1)
                If drw(wc_campoprocura) = wn_valor Then
                    wn_ret = drw(wc_camporetorno)
                    Exit For
                End If
                drw = Nothing
            Next
        Catch ex As Exception
        End Try
        Return wn_ret
    End Function
    ''' <summary>
    ''' Boolean variant; any error during the scan leaves the result at False.
    ''' </summary>
    Public Function find_dataset_bit(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wn_valor As Integer) As Boolean
        Dim n1 As Integer
        Dim wl_retorno As Boolean = False

        Try
            For n1 = 0 To tbTabela.Rows.Count - 1
                Dim drw As DataRow
                drw = tbTabela.Rows(n1)
                If drw(wc_campoprocura) = wn_valor Then
                    wl_retorno = drw(wc_camporetorno)
                    Exit For
                End If
                drw = Nothing
            Next
        Catch ex As Exception
        End Try
        Return wl_retorno
    End Function

    ''' <summary>
    ''' String key and string result; any error gives "".
    ''' </summary>
    Public Function find_dataset_string_string(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wc_valor As String) As String
        Dim n1 As Integer
        Dim wc_retorno As String = ""
        Try
            For n1 = 0 To tbTabela.Rows.Count - 1
                Dim drw As DataRow
                drw = tbTabela.Rows(n1)
                If drw(wc_campoprocura) = wc_valor Then
                    wc_retorno = drw(wc_camporetorno)
                    Exit For
                End If
                drw = Nothing
            Next
        Catch ex As Exception
        End Try
        Return wc_retorno
    End Function
    ''' <summary>
    ''' String key and Single result; any error gives 0.
    ''' </summary>
    Public Function find_dataset_string_dec(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wc_valor As String) As Single
        Dim n1 As Integer
        Dim wn_retorno As Single = 0
        Try
            For n1 = 0 To tbTabela.Rows.Count - 1
                Dim drw As DataRow
                drw = tbTabela.Rows(n1)
                If drw(wc_campoprocura) = wc_valor Then
                    wn_retorno = drw(wc_camporetorno)
                    Exit For
                End If
                drw = Nothing
            Next
        Catch ex As Exception
        End Try
        Return wn_retorno
    End Function
    ''' <summary>
    ''' Requires exactly 10 characters, the last two being check digits computed like CPF digits.
    ''' The first uses weights 9 down to 2 over the first 8 characters and the second weights 10
    ''' down to 2 over the first 9. A remainder r gives 11 - r, and 10 or 11 become 0. Non-digit
    ''' characters count as 0 through Val.
    ''' </summary>
    Public Function Valida_licenca(ByVal licenca As String) As Boolean
        If Len(licenca) <> 10 Then
            Return False
        End If
        Dim CalcSoma As Integer
        Dim CalcDig As Integer
        Dim Cont As Integer

        '------------------------------
        ' Validando o primeiro dígito
        '------------------------------
        CalcSoma = 0

        For Cont = 1 To 8
            CalcSoma += (Val(Mid$(licenca, Cont, 1)) * (10 - Cont))
        Next

        CalcDig = 11 - (CalcSoma - Int(CalcSoma / 11) * 11)
        If (CalcDig = 10) Or (CalcDig = 11) Then
            CalcDig = 0
        End If

        If CalcDig <> Val(Mid$(licenca, 9, 1)) Then
            Return False
        End If

        '-----------------------------
        ' Validando o segundo dígito
        '-----------------------------
        CalcSoma = 0

        For Cont = 1 To 9
            CalcSoma += (Val(Mid$(licenca, Cont, 1)) * (11 - Cont))
        Next

        CalcDig = 11 - (CalcSoma - Int(CalcSoma / 11) * 11)

        If (CalcDig = 10) Or (CalcDig = 11) Then
            CalcDig = 0
        End If

        If CalcDig <> Val(Mid$(licenca, 10, 1)) Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Weights the digits 2, 3, ..., 9 from the rightmost, starting over at 2 after 9. The sum mod
    ''' 11 is subtracted from 11, and 10 or 11 become 0. For example "78" gives 8*2 + 7*3 = 37,
    ''' which leaves 4 and gives 7. The Integer is returned as text by implicit conversion.
    ''' </summary>
    Public Function gera_digito_modulo11(ByVal codigoautorizacao As String) As String
        Dim IcontModulo11 As Integer
        Dim ImultModulo11 As Integer
        Dim lensoma As Integer
        Dim retModulo11 As Integer
        Dim lenstring As Integer
        lenstring = Len(codigoautorizacao)
        ImultModulo11 = 2
        IcontModulo11 = 0
        For lensoma = lenstring To 1 Step -1
            IcontModulo11 = IcontModulo11 + Val(Mid(codigoautorizacao, lensoma, 1)) * ImultModulo11
            If ImultModulo11 = 9 Then
                ImultModulo11 = 2
            Else
                ImultModulo11 = ImultModulo11 + 1
            End If
        Next
        retModulo11 = 11 - (IcontModulo11 - Int(IcontModulo11 / 11) * 11)
        If retModulo11 = 10 Or retModulo11 = 11 Then
            retModulo11 = 0
        End If
        gera_digito_modulo11 = retModulo11
    End Function

    ''' <summary>
    ''' Weights the digits 1 and 3 alternately from the left, the EAN-13 order for a 12-digit body,
    ''' and returns the distance to the next multiple of 10. For example a sum of 89 gives 90 - 89 =
    ''' 1, and a sum of 90 gives 100 - 90 = 10, which becomes 0.
    ''' </summary>
    Public Function gera_digito_EAN13(ByVal codigoautorizacao As String) As String
        Dim i As Integer
        Dim y As Integer
        Dim lensoma As Integer
        Dim lenstring As Integer
        lenstring = Len(codigoautorizacao)
        y = 1
        i = 0
        For lensoma = 1 To lenstring
            i = i + Val(Mid(codigoautorizacao, lensoma, 1)) * y
            If y = 1 Then
                y = 3
            Else
                y = 1
            End If
        Next

        Dim q As Single = i / 10
        Dim zz As Integer = Int(q)
        zz = zz + 1
        zz = zz * 10
        zz = zz - i
        If zz = 10 Then zz = 0
        Return zz
    End Function

    ''' <summary>
    ''' Checks that the string is exactly wn_tamanho base digits followed by wn_qtd check digits.
    ''' Each round weights the current text from 2 at the right upward, computes a modulo 11 digit
    ''' and appends it before the next round. For example "78" with 1 and 1 is valid because 7*2 =
    ''' 14 leaves 3 and gives 8. Unlike gera_digito_modulo11 the weights keep rising past 9, so the
    ''' two agree only for texts of up to eight digits.
    ''' </summary>
    Public Function Valida_Modulo_11_Geral(ByVal wc_string As String, ByVal wn_tamanho As Integer, ByVal wn_qtd As Integer) As Boolean
        Dim i As Integer
        Dim y As Integer
        Dim lensoma As Integer
        Dim wc_tratamento As String = ""
        Dim retModulo10 As Integer
        Dim lenstring As Integer
        Dim wc_varredura As String = Mid(wc_string, 1, wn_tamanho)
        Dim wn As Integer
        If Len(wc_string) <> (wn_tamanho + wn_qtd) Then
            Return False
        End If

        For wn = 1 To wn_qtd
            i = 0
            lensoma = 2
            lenstring = Len(wc_varredura)
            For y = 1 To lenstring
                i = i + Val(Mid(wc_varredura, y, 1)) * (lenstring + 2 - y)
            Next

            retModulo10 = 11 - (i - Int(i / 11) * 11)
            If retModulo10 = 10 Or retModulo10 = 11 Then
                retModulo10 = 0
            End If
            ' Appending each digit to the scanned text makes later check digits cover the earlier
            ' ones.
            wc_varredura = wc_varredura & Trim(Str(retModulo10))
            wc_tratamento = wc_tratamento & Trim(Str(retModulo10))
        Next

        If wc_tratamento <> Mid(wc_string, wn_tamanho + 1, wn_qtd) Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' True when at least one active user with cod_tipo 40 or below exists. A query error gives
    ''' False, and the reader and the connection are closed on both paths.
    ''' </summary>
    Public Function verifica_usuario_adm_sup_ativo() As Boolean
        Dim sql_usuario As New SqlCommand
        sql_usuario.Connection = cnLoja
        sql_usuario.CommandText = "select top 1 codigo from usuario where cod_tipo<=40 and ativoloja=1"

        Dim dr_usuario As SqlDataReader = Nothing
        Dim wl_existeusuario As Boolean = False

        Try
            abrir_cnSQL(cnLoja)
            dr_usuario = sql_usuario.ExecuteReader
            If dr_usuario.Read Then wl_existeusuario = True
            dr_usuario.Close()
            fechar_cn(cnLoja)

        Catch ex As Exception
            wl_existeusuario = False
            If dr_usuario IsNot Nothing Then dr_usuario.Close()
            fechar_cn(cnLoja)

        End Try

        Return wl_existeusuario
    End Function


End Module
End Namespace
