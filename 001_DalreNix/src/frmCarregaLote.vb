' Loads a text file of product codes and quantities into the shared reading table of
' frmAnalisadorArquivos, then looks each good row up in the store database to fill in its product
' details. The Confirm handler runs three steps in a fixed order: consiste_campos checks the
' layout fields, carregar_arquivo parses the file into rows tagged lote "ANALISE", and
' importar_produtos_correto enriches those rows. The found and not-found counts go to the
' analyser's two labels. The reading mode in optLeitura drives all three steps: 0 is fixed-width
' columns, 1 is separator-delimited fields, and 2 is a bare code or a quantity:code pair. If the
' enrichment fails, deletar_tudo empties the whole table.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Imports System.IO.Ports
Namespace DalreNix
Public Class frmCarregaLote
    ''' <summary>
    ''' Full path of the chosen file, set by carregar_arquivo and used to open it.
    ''' </summary>
    Dim wc_nomearquivo As String
    ''' <summary>
    ''' File name without its folder, written into the "arquivo" column of each row this load adds.
    ''' </summary>
    Dim wc_nomearquivoresumido As String
    ''' <summary>
    ''' Count of rows that importar_produtos_correto resolved all the way to a modelo record; reset
    ''' to zero at the start of each import and shown in LabelControl1 afterwards.
    ''' </summary>
    Private wn_encontrado As Integer
    ''' <summary>
    ''' Count of rows whose product, modelo_cor or modelo lookup failed; rows already marked as read
    ''' errors are not counted here.
    ''' </summary>
    Private wn_naoencontrado As Integer
    Private Sub frmCarregaLote_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicializa_campos()
    End Sub
    ''' <summary>
    ''' Sets defaults that agree with each other for fixed mode: a 13-character line with the code
    ''' in positions 1-6 and the quantity in positions 8-13. The form opens in separator mode (1)
    ''' with ";" as the separator and the code as the first field.
    ''' </summary>
    Public Function inicializa_campos() As Boolean
        optLeitura.EditValue = 1
        spinCodigoPInicial.Value = 1
        spinCodigoTamanho.Value = 6
        spinQtdePInicial.Value = 8
        spinQtdeTamanho.Value = 6
        spinTamanhoLinha.Value = 13
        txtSeparador.Text = ";"
        optCampoInicio.EditValue = 0
        ' Called last so the frame and window size match the mode that was just set.
        visualiza_frames()
        Return True
    End Function
    ''' <summary>
    ''' Shows only the settings frame for the current mode and resizes the window to fit: fixed mode
    ''' needs the tallest window, mode 2 has no settings frame at all.
    ''' </summary>
    Public Function visualiza_frames() As Boolean
        Select Case optLeitura.EditValue
            Case 0
                fraFixo.Visible = True
                fraVariavel.Visible = False
                Me.Size = New Point(460, 396)
            Case 1
                fraFixo.Visible = False
                fraVariavel.Visible = True
                Me.Size = New Point(460, 339)
            Case 2
                fraFixo.Visible = False
                fraVariavel.Visible = False
                Me.Size = New Point(460, 234)
        End Select
        Return True
    End Function
    ''' <summary>
    ''' Keeps the visible settings in step with the reading mode as the user switches it.
    ''' </summary>
    Private Sub optLeitura_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLeitura.SelectedIndexChanged
        visualiza_frames()

    End Sub
    ''' <summary>
    ''' Each step returns False after showing its own message, so an early Exit Sub leaves the form
    ''' open for another try.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If consiste_campos() = False Then
            Exit Sub
        End If
        ' A False here also covers a cancelled file dialog, so nothing is looked up.
        If carregar_arquivo(frmAnalisadorArquivos.DsApoio.leitura) = False Then
            Exit Sub
        End If
        ' The enrichment either finishes every row or fails as a whole; on failure the table is
        ' emptied and the labels are blanked rather than left half-filled.
        If importar_produtos_correto(frmAnalisadorArquivos.DsApoio.leitura) = False Then
            deletar_tudo(frmAnalisadorArquivos.DsApoio.leitura)
        Else
            ' The Integer counters are assigned straight to the label text and converted
            ' implicitly.
            frmAnalisadorArquivos.LabelControl1.Text = wn_encontrado
            frmAnalisadorArquivos.LabelControl2.Text = wn_naoencontrado
        End If
        ' Reached after any import attempt, successful or not, so the form closes and the analyser
        ' form shows the outcome.
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Parses each non-empty line of the chosen file into one new row of tbLeitura. A line that
    ''' does not fit the layout still gets a row, with codigoleitura "ERRO LEITURA", the raw line in
    ''' modelo, qtde 0 and cor_erro 1, so it is visible but skipped by the lookup step. Returns
    ''' False on cancel, on a missing file or on an exception.
    ''' </summary>
    Public Function carregar_arquivo(tbLeitura As System.Data.DataTable) As Boolean
        OpenFileDialog1.Filter = "Arquivos de Retorno|*.TXT"
        OpenFileDialog1.FilterIndex = 2
        ' Clearing the name first makes an empty name after ShowDialog mean the user cancelled.
        OpenFileDialog1.FileName = ""

        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName.ToString = "" Then
            Return False
        End If
        wc_nomearquivo = Trim(OpenFileDialog1.FileName)
        wc_nomearquivoresumido = Trim(OpenFileDialog1.SafeFileName)
        Dim arquivo As StreamReader = Nothing
        Dim wc_linha As String
        Dim wc_codprod As String
        Dim wc_qtde As String
        Dim wn_contLinhas As Integer = 0
        Dim wl_consiste As Boolean
        Dim wl_carregar As Boolean = True
        Dim wc_err As String = ""
        ' The separator is trimmed only here, after consiste_campos has checked it, so a separator
        ' made only of spaces passes the check but is empty during parsing.
        txtSeparador.Text = Trim(txtSeparador.Text)
        If File.Exists(wc_nomearquivo) = True Then
            Call exibir_aguardando()
            Try
                '_________ INICIO LEITURA ARQUIVO _________________
                arquivo = New StreamReader(wc_nomearquivo)
                ' Post-test loop: ReadLine returns Nothing at end of file, and that last pass adds
                ' no row before the While condition ends the loop.
                Do


                    wc_linha = arquivo.ReadLine

                    wl_consiste = True
                    If IsDBNull(wc_linha) = True Then wl_consiste = False
                    ' In VB a Nothing string compares equal to "", so this line skips blank lines
                    ' and the end-of-file read.
                    If wc_linha = "" Then wl_consiste = False

                    If wl_consiste = True Then
                        'GET CAMPOS ______________________
                        tbLeitura.Rows.Add()
                        ' Fills the row just added at the end of the table.
                        With tbLeitura.Rows(tbLeitura.Rows.Count - 1)
                            ' Trimmed before any length or position test, so padding spaces
                            ' neither change the fixed-width length check nor the extracted
                            ' fields.
                            wc_linha = Trim(wc_linha)
                            .Item("lote") = "ANALISE"
                            .Item("arquivo") = wc_nomearquivoresumido
                            ' The mode is read again for each line, so all lines of one file use
                            ' the same layout.
                            Select Case optLeitura.EditValue
                                Case 0
                                    ' TAMANHO FIXO
                                    If Len(wc_linha) <> spinTamanhoLinha.Value Then
                                        .Item("codigoleitura") = "ERRO LEITURA"
                                        .Item("modelo") = wc_linha
                                        .Item("qtde") = 0
                                        .Item("cor_erro") = 1
                                    Else
                                        ' Mid uses 1-based positions. With the defaults, the line
                                        ' "123456;000010" gives the code Mid(line,1,6) = "123456"
                                        ' and the quantity Mid(line,8,6) = "000010".
                                        wc_codprod = Mid(wc_linha, spinCodigoPInicial.Value, spinCodigoTamanho.Value)
                                        wc_qtde = Mid(wc_linha, spinQtdePInicial.Value, spinQtdeTamanho.Value)
                                        ' Both fields must be numeric. Val then turns "000010"
                                        ' into 10; Val reads only leading digits and a period
                                        ' decimal point, so a comma ends the number.
                                        If IsNumeric(wc_codprod) And IsNumeric(wc_qtde) = True Then
                                            .Item("codigoleitura") = wc_codprod
                                            .Item("qtde") = Val(wc_qtde)
                                            .Item("cor_erro") = 0
                                            wn_contLinhas = wn_contLinhas + Val(wc_qtde)
                                        Else
                                            .Item("codigoleitura") = "ERRO LEITURA"
                                            .Item("modelo") = wc_linha
                                            .Item("qtde") = 0
                                            .Item("cor_erro") = 1
                                        End If
                                    End If
                                Case 1


                                    ' TAMANHO VARIAVEL
                                    If verificar_texto_existe_string(wc_linha, txtSeparador.Text) = False Then
                                        .Item("codigoleitura") = "ERRO LEITURA"
                                        .Item("modelo") = wc_linha
                                        .Item("qtde") = 0
                                        .Item("cor_erro") = 1
                                    Else
                                        ' optCampoInicio picks the field order: with 0 the text
                                        ' returned by conteudo_linha_antestexto is the code and
                                        ' the text from conteudo_linha_apostexto is the quantity;
                                        ' with any other value the two are swapped.
                                        If optCampoInicio.EditValue = 0 Then
                                            'codigo
                                            wc_codprod = conteudo_linha_antestexto(wc_linha, txtSeparador.Text)
                                            wc_qtde = conteudo_linha_apostexto(wc_linha, txtSeparador.Text)
                                        Else
                                            'qtde
                                            wc_qtde = conteudo_linha_antestexto(wc_linha, txtSeparador.Text)
                                            wc_codprod = conteudo_linha_apostexto(wc_linha, txtSeparador.Text)
                                        End If
                                        'codigo  
                                        If IsNumeric(wc_codprod) And IsNumeric(wc_qtde) = True Then
                                            .Item("codigoleitura") = wc_codprod
                                            .Item("qtde") = Val(wc_qtde)
                                            .Item("cor_erro") = 0
                                            wn_contLinhas = wn_contLinhas + Val(wc_qtde)
                                        Else
                                            .Item("codigoleitura") = "ERRO LEITURA"
                                            .Item("modelo") = wc_linha
                                            .Item("qtde") = 0
                                            .Item("cor_erro") = 1
                                        End If
                                    End If
                                Case 2
                                    ' APENAS CODIGO
                                    If verificar_texto_existe_string(wc_linha, ":") = True Then
                                        wc_codprod = conteudo_linha_antestexto(wc_linha, ":")
                                        wc_qtde = conteudo_linha_apostexto(wc_linha, ":")
                                        If IsNumeric(wc_codprod) And IsNumeric(wc_qtde) = True Then
                                            .Item("qtde") = Val(wc_codprod)
                                            .Item("codigoleitura") = wc_qtde
                                            ' In this branch cor_erro is written as the strings
                                            ' "0" and "1", while other branches write the numbers
                                            ' 0 and 1.
                                            .Item("cor_erro") = "0"
                                            .Item("modelo") = ""
                                            wn_contLinhas = wn_contLinhas + Val(wc_codprod)
                                        Else
                                            .Item("codigoleitura") = "ERRO LEITURA"
                                            .Item("modelo") = wc_linha
                                            .Item("qtde") = 0
                                            .Item("cor_erro") = "1"

                                        End If
                                    Else
                                        ' Mode 2 without a colon: the whole line is the code and
                                        ' the quantity is taken as 1.
                                        wc_codprod = wc_linha
                                        If IsNumeric(wc_codprod) Then
                                            .Item("codigoleitura") = wc_codprod
                                            .Item("qtde") = 1
                                            .Item("cor_erro") = 0
                                            wn_contLinhas = wn_contLinhas + 1
                                        Else
                                            .Item("codigoleitura") = "ERRO LEITURA"
                                            .Item("modelo") = wc_linha
                                            .Item("qtde") = 0
                                            .Item("cor_erro") = 1
                                        End If
                                    End If
                            End Select
                        End With
                    End If
                Loop While wc_linha IsNot Nothing
                ' Reached only after the end of the file; the reader is closed again in the Catch
                ' if reading fails partway.
                arquivo.Close()
                wl_carregar = True
            Catch ex As Exception
                ' The Catch records the message, closes the reader and reports the error. Rows
                ' added before the failure remain in tbLeitura.
                wc_err = Err.Description
                If arquivo IsNot Nothing Then arquivo.Close()
                Call erro_comum(Err.Description)
                wl_carregar = False
            End Try
            Call fechar_aguardando()
            ' wl_carregar is True only when the Try finished, and wc_err is only set in the Catch,
            ' so after a normal read no message is shown.
            If wl_carregar = True Then
                If wc_err <> "" Then
                    mensagem("Atenção!", wc_err)
                End If

            Else
                Call erro_comum(wc_err)
            End If
            ' The caller only goes on to the database lookup when this is True.
            Return wl_carregar
        Else
            MessageBox.Show("Arquivo não existe")
            Return False
        End If
    End Function
    ''' <summary>
    ''' Enriches each row tagged "ANALISE" that is not marked as an error through a chain of three
    ''' lookups: produto by barcode/EAN or by codproprio, then modelo_cor by the product's
    ''' cod_modelocor, then modelo by cod_modelo. Only when all three succeed are the descriptive
    ''' columns filled and wn_encontrado incremented. Any exception aborts the whole pass and
    ''' returns False.
    ''' </summary>
    Public Function importar_produtos_correto(tbLeitura As System.Data.DataTable) As Boolean
        Dim G As Integer
        Dim wn_tipobusca As Integer = 0
        ' The three commands are built once and reused for every row; only their parameter values
        ' change inside the loop.
        Dim sqlBL As New Data.SqlClient.SqlCommand
        sqlBL.Connection = cnLoja
        ' Search type 1: the same parameter is matched against both codbarras and codEAN.
        sqlBL.CommandText = "select cod_modelocor,cod_tamanho,codigo,codbarras,codproprio from produto where codbarras=@pcodbarras or codEAN=@pcodbarras"
        sqlBL.Parameters.Add("pcodbarras", SqlDbType.VarChar)
        Dim sqlPP As New Data.SqlClient.SqlCommand
        sqlPP.Connection = cnLoja
        ' Search type 2: match on the product's own code (codproprio).
        sqlPP.CommandText = "select cod_modelocor,cod_tamanho,codigo,codbarras,codproprio from produto where codproprio=@pcodproprio"
        sqlPP.Parameters.Add("pcodproprio", SqlDbType.VarChar)
        Dim SqlRetorno As Data.SqlClient.SqlDataReader
        Dim wl_encontrou As Boolean = False
        Dim wn_cod_produto As Integer = 0
        Dim wn_cod_modelocor As Integer = 0
        Dim wn_cod_tamanho As Integer = 0
        Dim wc_codbarras As String = ""
        Dim wc_codproprio As String = ""
        ' modelo_cor
        Dim sqlMOCO As New Data.SqlClient.SqlCommand
        sqlMOCO.Connection = cnLoja
        ' Second step: the product's cod_modelocor gives the model, the cor_aux text and the color
        ' code.
        sqlMOCO.CommandText = "select cod_modelo,cor_aux,cod_cor from modelo_cor where codigo=@pcodigo"
        sqlMOCO.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim SqlMOCORetorno As Data.SqlClient.SqlDataReader
        Dim wl_encontrou_moco As Boolean = False
        Dim wn_cod_modelo As Integer = 0
        Dim wc_coraux As String = ""
        Dim wn_cod_cor As Integer = 0
        ' modelo
        Dim sqlMODE As New Data.SqlClient.SqlCommand
        sqlMODE.Connection = cnLoja
        ' Third step: the model gives the description and the brand and group codes.
        sqlMODE.CommandText = "select descricao,cod_marca,cod_grupo,codigo from modelo where codigo=@pcodigo"
        sqlMODE.Parameters.Add("pcodigo", SqlDbType.Int)


        Call exibir_aguardando()
        ' Counters start from zero on every import, so the labels reflect only this pass.
        wn_encontrado = 0
        wn_naoencontrado = 0
        Dim SqlmodeRet As Data.SqlClient.SqlDataReader
        Dim wc_temp As String = ""
        Dim wn_valor As Double
        Try
            ' The connection is opened once for the whole loop and closed on both the normal and
            ' the exception path.
            Call abrir_cnSQL(cnLoja)
            For G = 0 To tbLeitura.Rows.Count - 1
                With tbLeitura.Rows(G)
                    ' Rows that carregar_arquivo marked as read errors are not looked up and are
                    ' not counted.
                    If .Item("cor_erro") = 1 Then
                        'erro
                    Else
                        ' Only rows tagged "ANALISE" are looked up, which is the tag
                        ' carregar_arquivo gives every row it adds.
                        If .Item("lote") = "ANALISE" Then
                            wl_encontrou = False
                            wc_temp = Trim(.Item("codigoleitura"))
                            ' A 12-character code may be padded to 13 with a leading "0",
                            ' depending on stLoja.sistema_anterior and on which zero prefix the
                            ' code starts with. For example, with setting 2 "000123456789" becomes
                            ' "0000123456789", while "123456789012" stays as it is. Setting 100
                            ' always pads, and settings 0 and 101 never do.
                            If Len(wc_temp) = 12 Then
                                Select Case stLoja.sistema_anterior
                                    Case 0
                                    Case 1
                                        If Mid(wc_temp, 1, 1) = "0" Then wc_temp = "0" & wc_temp
                                    Case 2
                                        If Mid(wc_temp, 1, 3) = "000" Then wc_temp = "0" & wc_temp
                                    Case 3
                                        If Mid(wc_temp, 1, 3) = "000" Then wc_temp = "0" & wc_temp
                                    Case 4
                                        If Mid(wc_temp, 1, 1) = "0" Then wc_temp = "0" & wc_temp
                                    Case 5
                                        If Mid(wc_temp, 1, 2) = "00" Then wc_temp = "0" & wc_temp
                                    Case 6
                                        If Mid(wc_temp, 1, 2) = "00" Then wc_temp = "0" & wc_temp
                                    Case 7
                                        If Mid(wc_temp, 1, 2) = "00" Then wc_temp = "0" & wc_temp
                                    Case 8
                                        If Mid(wc_temp, 1, 5) = "00000" Then wc_temp = "0" & wc_temp
                                    Case 9
                                        If Mid(wc_temp, 1, 2) = "00" Then wc_temp = "0" & wc_temp 'cod proprio
                                    Case 10
                                        If Mid(wc_temp, 1, 2) = "00" Then wc_temp = "0" & wc_temp
                                    Case 11
                                        If Mid(wc_temp, 1, 2) = "00" Then wc_temp = "0" & wc_temp 'cod proprio
                                    Case 12
                                        If Mid(wc_temp, 1, 3) = "000" Then wc_temp = "0" & wc_temp
                                    Case 13
                                        ' Setting 13: a "-" in the sixth position marks a
                                        ' product's own code, which is never padded.
                                        If Mid(wc_temp, 6, 1) <> "-" Then   'codigo proprio
                                            If Mid(wc_temp, 1, 3) = "000" Then wc_temp = "0" & wc_temp
                                        End If
                                    Case 14
                                        If Mid(wc_temp, 1, 5) = "00000" Then wc_temp = "0" & wc_temp
                                    Case 15
                                        If Mid(wc_temp, 1, 3) = "000" Then wc_temp = "0" & wc_temp
                                    Case 16
                                        If Mid(wc_temp, 1, 3) = "000" Then wc_temp = "0" & wc_temp
                                    Case 100
                                        wc_temp = "0" & wc_temp
                                    Case 101
                                        wc_temp = wc_temp
                                End Select
                                ' The padded code is written back only for 12-character codes, so
                                ' the table shows the value that was searched before any later
                                ' trimming below.
                                .Item("codigoleitura") = wc_temp
                            End If

                            ' Chooses barcode search (1) or own-code search (2) from the setting
                            ' and the code's shape, sometimes cutting wc_temp further just for the
                            ' query. For setting 2, the padded "0000123456789" (13 characters)
                            ' gives type 1, while "123456789012" (12 characters, no "000" prefix)
                            ' gives type 2. wn_tipobusca is not reset per row, so a setting with
                            ' no case here keeps the previous row's choice, and the starting value
                            ' 0 routes to the own-code search.
                            Select Case stLoja.sistema_anterior
                                Case 0
                                    wn_tipobusca = 1
                                Case 1
                                    If Len(wc_temp) = 13 Then
                                        wn_tipobusca = 1
                                    Else
                                        wn_tipobusca = 2
                                    End If
                                Case 2
                                    If Len(wc_temp) = 12 And Mid(wc_temp, 1, 3) <> "000" Then
                                        wn_tipobusca = 2
                                    Else
                                        wn_tipobusca = 1
                                    End If
                                Case 3
                                    If Len(wc_temp) = 12 And Mid(wc_temp, 1, 3) <> "000" Then
                                        wn_tipobusca = 2
                                    Else
                                        wn_tipobusca = 1
                                    End If
                                Case 4
                                    If Len(wc_temp) = 14 Then
                                        wn_tipobusca = 2
                                        ' Setting 4: a 14-character code drops its first character
                                        ' and leaves 13 for the own-code search.
                                        wc_temp = Mid(wc_temp, 2, 13)
                                    Else
                                        wn_tipobusca = 1
                                    End If
                                Case 5
                                    If Len(wc_temp) = 14 Then
                                        wn_tipobusca = 2
                                        ' Setting 5: a 14-character code drops its last character
                                        ' instead.
                                        wc_temp = Mid(wc_temp, 1, 13)
                                    Else
                                        wn_tipobusca = 1
                                    End If
                                Case 6
                                    If Len(wc_temp) = 15 Then
                                        wn_tipobusca = 2
                                    Else
                                        wn_tipobusca = 1
                                    End If
                                Case 7
                                    If Len(wc_temp) = 13 And Mid(wc_temp, 1, 2) <> "00" Then
                                        ' Setting 7: a 13-character code not starting with "00"
                                        ' keeps only its first 12 characters.
                                        wc_temp = Mid(wc_temp, 1, 12)
                                        wn_tipobusca = 2
                                    Else
                                        wn_tipobusca = 1
                                    End If
                                Case 8
                                    If Len(wc_temp) = 12 And Mid(wc_temp, 1, 5) <> "00000" Then
                                        wn_tipobusca = 2
                                    Else
                                        If Len(wc_temp) = 14 Then
                                            wn_tipobusca = 2
                                        Else
                                            wn_tipobusca = 1
                                        End If
                                    End If
                                Case 9
                                    If Len(wc_temp) = 16 Then
                                        wn_tipobusca = 2
                                    Else
                                        wn_tipobusca = 1
                                    End If
                                Case 10
                                    If Len(wc_temp) = 13 And Mid(wc_temp, 1, 2) <> "00" Then
                                        wn_tipobusca = 2
                                    Else
                                        wn_tipobusca = 1
                                    End If
                                Case 11
                                    If Len(wc_temp) = 13 And Mid(wc_temp, 1, 1) = "1" Then
                                        ' Setting 11: a 13-character code starting with "1" keeps
                                        ' positions 4-12 as a number with no leading zeros. For
                                        ' example "1000001234567" gives Mid = "000123456", Val
                                        ' gives 123456, and the search uses "123456".
                                        wn_valor = Val(Mid(wc_temp, 4, 9))
                                        wc_temp = wn_valor.ToString
                                        wc_temp = Trim(wc_temp)
                                        wn_tipobusca = 2
                                    Else
                                        wn_tipobusca = 1
                                    End If
                                Case 12
                                    If Len(wc_temp) = 13 And Mid(wc_temp, 1, 3) <> "000" Then
                                        ' Setting 12: positions 2-12 are kept, dropping the first
                                        ' and the last character.
                                        wc_temp = Mid(wc_temp, 2, 11)
                                        wn_tipobusca = 2
                                    Else
                                        wn_tipobusca = 1
                                    End If
                                Case 13
                                    ' Setting 13: a "-" in the sixth position selects the own-code
                                    ' search.
                                    If Mid(wc_temp, 6, 1) = "-" Then   'codigo proprio
                                        wn_tipobusca = 2
                                    Else
                                        wn_tipobusca = 1
                                    End If
                                Case 14
                                    If Len(wc_temp) = 12 And Mid(wc_temp, 1, 5) <> "00000" Then
                                        wn_tipobusca = 2
                                    Else
                                        ' Setting 14: besides 12-character codes without the
                                        ' "00000" prefix, codes of 14 or 8 characters also use the
                                        ' own-code search.
                                        If Len(wc_temp) = 14 Or Len(wc_temp) = 8 Then
                                            wn_tipobusca = 2
                                        Else
                                            wn_tipobusca = 1
                                        End If
                                    End If
                                Case 15
                                    If Len(wc_temp) = 13 And Mid(wc_temp, 1, 3) <> "000" Then
                                        wc_temp = Mid(wc_temp, 1, 12)
                                        wn_tipobusca = 2
                                    Else
                                        wn_tipobusca = 1
                                    End If
                                Case 16
                                    ' Setting 16 works the other way round from most: only
                                    ' 13-character codes starting with "000" use the barcode
                                    ' search, and everything else uses the own code.
                                    If Len(wc_temp) = 13 And Mid(wc_temp, 1, 3) = "000" Then
                                        wn_tipobusca = 1
                                    Else
                                        wn_tipobusca = 2
                                    End If
                                Case 100
                                    wn_tipobusca = 1
                                Case 101
                                    wn_tipobusca = 1
                            End Select


                            ' Only the first row returned is used, even if several products match.
                            If wn_tipobusca = 1 Then
                                sqlBL.Parameters("pcodbarras").Value = wc_temp
                                SqlRetorno = sqlBL.ExecuteReader()
                            Else
                                sqlPP.Parameters("pcodproprio").Value = wc_temp
                                SqlRetorno = sqlPP.ExecuteReader()
                            End If
                            If SqlRetorno.Read() Then
                                wl_encontrou = True
                                ' Column indexes follow the select list: 0 cod_modelocor, 1
                                ' cod_tamanho, 2 codigo, 3 codbarras, 4 codproprio. A NULL in any
                                ' of them makes the Get call throw, which aborts the whole import
                                ' through the Catch.
                                wn_cod_produto = SqlRetorno.GetInt32(2)
                                wn_cod_modelocor = SqlRetorno.GetInt32(0)
                                wn_cod_tamanho = SqlRetorno.GetInt32(1)
                                wc_codbarras = SqlRetorno.GetString(3)
                                wc_codproprio = SqlRetorno.GetString(4)
                            End If
                            ' Each reader is closed before the next command runs, because they all
                            ' share cnLoja.
                            SqlRetorno.Close()
                            'mocor___________________________
                            If wl_encontrou = True Then
                                wl_encontrou_moco = False
                                ' Reached only when a product was found; wl_encontrou is reset for
                                ' every row above.
                                sqlMOCO.Parameters("pcodigo").Value = wn_cod_modelocor
                                SqlMOCORetorno = sqlMOCO.ExecuteReader()
                                If SqlMOCORetorno.Read() Then
                                    wl_encontrou_moco = True
                                    wn_cod_modelo = SqlMOCORetorno.GetInt32(0)
                                    wc_coraux = SqlMOCORetorno.GetString(1)
                                    wn_cod_cor = SqlMOCORetorno.GetInt32(2)
                                End If
                                SqlMOCORetorno.Close()
                                If wl_encontrou_moco = True Then

                                    '__ mode__________________
                                    sqlMODE.Parameters("pcodigo").Value = wn_cod_modelo
                                    SqlmodeRet = sqlMODE.ExecuteReader()
                                    ' The full chain succeeded: the row gets its description and
                                    ' codes, cor_erro is set to 0, and it counts as found.
                                    If SqlmodeRet.Read() Then
                                        .Item("modelo") = SqlmodeRet.GetString(0)
                                        .Item("coraux") = wc_coraux
                                        .Item("cod_marca") = SqlmodeRet.GetInt32(1)
                                        .Item("cod_grupo") = SqlmodeRet.GetInt32(2)
                                        .Item("cod_cor") = wn_cod_cor
                                        .Item("cod_tamanho") = wn_cod_tamanho
                                        .Item("cod_modelo") = SqlmodeRet.GetInt32(3)
                                        .Item("cor_erro") = 0
                                        .Item("cod_produto") = wn_cod_produto
                                        .Item("codbarras") = wc_codbarras
                                        .Item("codproprio") = wc_codproprio
                                        wn_encontrado = wn_encontrado + 1
                                    Else
                                        ' Each failed stage writes its own message into modelo and
                                        ' sets qtde to 0 and cor_erro to 1, so the row shows why
                                        ' it was rejected.
                                        .Item("modelo") = "MODELO NÃO ENCONTRADO"
                                        .Item("qtde") = 0
                                        .Item("cor_erro") = 1
                                        wn_naoencontrado = wn_naoencontrado + 1
                                    End If
                                    SqlmodeRet.Close()
                                Else
                                    ' The product exists but its cod_modelocor has no modelo_cor
                                    ' record.
                                    .Item("modelo") = "MODELO/COR NÃO ENCONTRADO"
                                    .Item("qtde") = 0
                                    .Item("cor_erro") = 1
                                    wn_naoencontrado = wn_naoencontrado + 1
                                End If
                            Else
                                ' Neither search found a product for the code.
                                .Item("modelo") = "PRODUTO NÃO ENCONTRADO"
                                .Item("qtde") = 0
                                .Item("cor_erro") = 1
                                wn_naoencontrado = wn_naoencontrado + 1
                            End If

                        End If
                    End If
                End With
            Next G
            ' The connection is closed and the waiting indicator hidden before returning on the
            ' normal path.
            Call fechar_cn(cnLoja)
            Call fechar_aguardando()
            Return True
        Catch ex As Exception
            ' The Catch runs the same clean-up; the caller then empties the table because this
            ' returns False.
            Call fechar_cn(cnLoja)
            Call fechar_aguardando()
            Call erro_comum(Err.Description)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Removes every row whose lote equals wc_lote, then commits the removal.
    ''' </summary>
    Public Function deletar_lote(wc_lote As String, tbLeitura As System.Data.DataTable) As Boolean
        Dim G As Integer
        ' Walks from the last row to the first so that deleting a row never shifts the index of a
        ' row not yet visited.
        For G = tbLeitura.Rows.Count - 1 To 0 Step -1
            With tbLeitura.Rows(G)
                If .Item("lote") = wc_lote Then
                    .Delete()
                End If
            End With
        Next G
        ' Commits the deletions, so rows that had been loaded before are actually removed rather
        ' than left marked as Deleted.
        tbLeitura.AcceptChanges()
        Return True
    End Function
    ''' <summary>
    ''' Empties the reading table and blanks the analyser's two counter labels; used when the import
    ''' fails.
    ''' </summary>
    Public Function deletar_tudo(tbLeitura As System.Data.DataTable) As Boolean
        tbLeitura.Rows.Clear()
        tbLeitura.AcceptChanges()
        frmAnalisadorArquivos.LabelControl1.Text = ""
        frmAnalisadorArquivos.LabelControl2.Text = ""
        Return True
    End Function
    ''' <summary>
    ''' Checks only the fields the current mode uses and shows a message naming the first missing
    ''' one. Fixed mode rejects zero in any position or length, separator mode rejects an empty
    ''' separator, and mode 2 needs nothing.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        Select Case optLeitura.EditValue
            Case 0
                ' Only zero is rejected here; the extracted fields are not checked against the
                ' line length.
                If spinCodigoPInicial.Value = 0 Then
                    mensagem("Atenção!", "Informe a posição inicial do código do produto.")
                    Return False
                End If
                If spinCodigoTamanho.Value = 0 Then
                    mensagem("Atenção!", "Informe o tamanho em caracteres do código do produto.")
                    Return False
                End If
                If spinQtdePInicial.Value = 0 Then
                    mensagem("Atenção!", "Informe a posição inicial da quantidade.")
                    Return False
                End If
                If spinQtdeTamanho.Value = 0 Then
                    mensagem("Atenção!", "Informe o tamanho em caracteres da quantidade.")
                    Return False
                End If

                If spinTamanhoLinha.Value = 0 Then
                    mensagem("Atenção!", "Informe o tamanho padrão da linha.")
                    Return False
                End If
            Case 1
                ' The check runs before carregar_arquivo trims the separator, so it tests the
                ' untrimmed text.
                If txtSeparador.Text = "" Then
                    mensagem("Atenção!", "Informe o separador para os campos.")
                    Return False
                End If
            ' Mode 2 has no settings: the colon is fixed in the parsing code.
            Case 2


        End Select
        Return True
    End Function
    ''' <summary>
    ''' Closes the form without reading any file or changing the table.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
