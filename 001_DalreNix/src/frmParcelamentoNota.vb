' Builds the installment schedule for the payable invoice held in stPagar and saves it through a
' web service. On load, carrega_dataset fetches and checks the reference tables into dsTabelas,
' and the input fields are preset from the formapagto table. lancamento_automatico_pelo_xml then
' fills the grid from the "dup" table and locks it. If "dup" is empty, cmdAvancar_Click generates
' installments from the total, count, first due date and first title number. Grid edits refresh
' the divergence label. cmdConfirma_Click checks the sum, packs header, titles, orders and
' receipts into four DataTables, calls SalvarNovo and sets stPagar.confirma on success.
Namespace DalreNix
Public Class frmParcelamentoNota
    ''' <summary>
    ''' Holds the reference tables returned by the web service, which replaces the whole object.
    ''' Tables are read by name: local_titulo, grupo, subgrupo, ccusto, relacao_pedidos, formapagto
    ''' and dup.
    ''' </summary>
    Dim dsTabelas As New DataSet
    ''' <summary>
    ''' Number of formapagto rows, or 1 when there are none. At save it is compared with the
    ''' installment count to set wl_forma_diferente.
    ''' </summary>
    Dim wn_qtdforma As Integer
    ''' <summary>
    ''' True only when formapagto returned at least one row.
    ''' </summary>
    Dim wl_temforma As Boolean
    ''' <summary>
    ''' Set when installments come from the "dup" table. It makes cmdConfirma_Click skip the check
    ''' that the installments add up to the total.
    ''' </summary>
    Dim wl_duplicatasconferidas As Boolean

    ''' <summary>
    ''' Resets the flags and re-enables editing of the three grid columns, because
    ''' lancamento_automatico_pelo_xml locks them. If carrega_dataset fails, the form disposes
    ''' itself at once.
    ''' </summary>
    Private Sub frmParcelamentoNota_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wn_qtdforma = 1
        wl_temforma = False
        lblDivergente.Visible = False
        wl_duplicatasconferidas = False

        GridView1.Columns("titulo").OptionsColumn.AllowEdit = True
        GridView1.Columns("dtvencimento").OptionsColumn.AllowEdit = True
        GridView1.Columns("vloriginal").OptionsColumn.AllowEdit = True
        GridView1.Columns("titulo").OptionsColumn.AllowFocus = True
        GridView1.Columns("dtvencimento").OptionsColumn.AllowFocus = True
        GridView1.Columns("vloriginal").OptionsColumn.AllowFocus = True

        ' The order matters here: the grid is cleared, the defaults are set, formapagto overrides
        ' them, and then the "dup" rows may fill the grid.
        If carrega_dataset() = True Then
            DsPagar.parcelamento.Rows.Clear()

            CalcEdit3.Value = stPagar.valornf
            DateEdit1.DateTime = Today
            SpinEdit1.Value = 1
            TextEdit1.Text = ""

            If dsTabelas.Tables("formapagto").Rows.Count <> 0 Then
                SpinEdit1.Value = dsTabelas.Tables("formapagto").Rows.Count
                ' The first due date is the emission date plus the first formapagto row's "qtde"
                ' days, so qtde 30 gives emission + 30. cmdAvancar_Click later subtracts this same
                ' offset to recover the base date.
                DateEdit1.DateTime = stPagar.emissaonf.AddDays(dsTabelas.Tables("formapagto").Rows(0)("qtde"))
                wn_qtdforma = dsTabelas.Tables("formapagto").Rows.Count
                wl_temforma = True
            End If

            ' Its return value is ignored. When "dup" is empty the grid stays empty and the manual
            ' generation frames remain usable.
            Call lancamento_automatico_pelo_xml()
        Else
            Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the fetch succeeded and every table that the save path reads with
    ''' Rows(0) has at least one row. Every failure path shows its own message and returns False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        dsTabelas.Tables.Clear()
        ' The emission date is passed through data_sem_hora before it is sent and later used as
        ' the base for due dates.
        stPagar.emissaonf = data_sem_hora(stPagar.emissaonf)
        ' A deposit store sends its deposit's code instead of its own. cmdConfirma_Click repeats
        ' the same rule so both calls use the same store.
        Dim wn_aux_codlojaDeposito As Integer = stLoja.codigo
        If stLoja.deposito Then
            wn_aux_codlojaDeposito = stLojaDeposito.codigo
        End If

        Try
            exibir_aguardando()
            Dim wl As Boolean = True

            ' When wc_tipoacesso is "D", WebServiceLocal is called directly. Otherwise a SOAP
            ' client is pointed at the wc_cnWeb address. Both paths return the same dataset shape.
            If wc_tipoacesso = "D" Then
                Try
                    dsTabelas = WebServiceLocal.dsPagar_TabelasGerais(wn_wregcliente, wn_aux_codlojaDeposito, stPagar.fornecedor_codigo, stPagar.numeronf, stPagar.valornf, stPagar.emissaonf, stPagar.chaveacessonfe)
                Catch ex As Exception
                    wl = False
                End Try
            Else
                Dim wwss As webLordaNor.ServiceNVSoapClient = Nothing
                Try
                    wwss = New webLordaNor.ServiceNVSoapClient
                    wwss.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    dsTabelas = wwss.dsPagar_TabelasGerais(wn_wregcliente, wn_aux_codlojaDeposito, stPagar.fornecedor_codigo, stPagar.numeronf, stPagar.valornf, stPagar.emissaonf, stPagar.chaveacessonfe)
                Catch ex As Exception
                    wl = False
                Finally
                    ' Abort runs in Finally, so the client channel is discarded after both success
                    ' and failure.
                    If wwss IsNot Nothing Then wwss.Abort()
                End Try
            End If

            fechar_aguardando()
            If wl = False Then
                erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If

            ' A dataset without tables is reported the same way as a failed call.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If

            ' Each of these row checks guards a later Rows(0) read in cmdConfirma_Click. Without
            ' them the save would fail with an index error instead of a configuration message.
            If dsTabelas.Tables("local_titulo").Rows.Count = 0 Then
                mensagem("Atenção!", "Não foi definido um local para o título como PENDENTE. Antes de fazer o lançamento esta configuração deve ser feita na RETAGUARDA.")
                Return False
            End If

            If dsTabelas.Tables("grupo").Rows.Count = 0 Then
                mensagem("Atenção!", "Não foi definido um GRUPO DE CONTAS para MERCADORIA. Antes de fazer o lançamento esta configuração deve ser feita na RETAGUARDA.")
                Return False
            End If

            If dsTabelas.Tables("subgrupo").Rows.Count = 0 Then
                mensagem("Atenção!", "Não foi definido um SUBGRUPO DE CONTAS para MERCADORIA. Antes de fazer o lançamento esta configuração deve ser feita na RETAGUARDA.")
                Return False
            End If

            If dsTabelas.Tables("ccusto").Rows.Count = 0 Then
                mensagem("Atenção!", "Não foi definido um CENTRO DE CUSTO para esta loja. Antes de fazer o lançamento esta configuração deve ser feita na RETAGUARDA.")
                Return False
            End If

            If dsTabelas.Tables("relacao_pedidos").Rows.Count = 0 Then
                mensagem("Atenção!", "Não foram encontrados pedidos que atendem ao critério de busca.")
                Return False
            End If

            Return True
        Catch ex As Exception
            ' Closes the waiting indicator here as well, because the exception may occur before
            ' the call at the end of the Try block is reached.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Copies each "dup" row into the grid in order, mapping nDup to titulo, dVenc to dtvencimento
    ''' and vDup to vloriginal. It then hides the generation controls and locks the columns so the
    ''' imported values cannot be changed. If "dup" has no rows it returns False and changes
    ''' nothing.
    ''' </summary>
    Public Function lancamento_automatico_pelo_xml() As Boolean
        Dim wn_ct As Integer

        If dsTabelas.Tables("dup").Rows.Count = 0 Then
            Return False
        End If

        ' Rows are appended, not replaced, so this relies on Load having cleared parcelamento
        ' first.
        For wn_ct = 0 To dsTabelas.Tables("dup").Rows.Count - 1
            DsPagar.parcelamento.Rows.Add()
            With DsPagar.parcelamento.Rows(DsPagar.parcelamento.Rows.Count - 1)
                .Item("titulo") = dsTabelas.Tables("dup").Rows(wn_ct).Item("nDup")
                .Item("dtvencimento") = dsTabelas.Tables("dup").Rows(wn_ct).Item("dVenc")
                .Item("vloriginal") = dsTabelas.Tables("dup").Rows(wn_ct).Item("vDup")
            End With
        Next

        fra1.Visible = False
        fra2.Visible = False
        fra3.Visible = False
        cmdAvancar.Visible = False

        ' Because the installments come from the invoice itself, cmdConfirma_Click skips the
        ' tolerance check on the total when this flag is set.
        wl_duplicatasconferidas = True

        GridView1.Columns("titulo").OptionsColumn.AllowEdit = False
        GridView1.Columns("dtvencimento").OptionsColumn.AllowEdit = False
        GridView1.Columns("vloriginal").OptionsColumn.AllowEdit = False
        GridView1.Columns("titulo").OptionsColumn.AllowFocus = False
        GridView1.Columns("dtvencimento").OptionsColumn.AllowFocus = False
        GridView1.Columns("vloriginal").OptionsColumn.AllowFocus = False

        Return True
    End Function

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub

    ''' <summary>
    ''' Regenerates the whole installment list from the total, the count, the first due date and the
    ''' first title number. Any manual grid edits are discarded.
    ''' </summary>
    Private Sub cmdAvancar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAvancar.Click
        Dim wn_parcela As Integer
        Dim wc_prefixotitulo As String
        Dim wc_sufixotitulo As String
        Dim wc_separatitulo As String
        Dim wl_letra As Boolean
        Dim wl_numerico As Boolean

        If CalcEdit3.Value = 0 Then
            mensagem("Atenção!", "Informe o valor para o lançamento.")
            Exit Sub
        End If

        If CalcEdit3.Value < 0 Then
            mensagem("Atenção!", "Valor não pode ser negativo.")
            Exit Sub
        End If

        If Trim(TextEdit1.Text) = "" Then
            mensagem("Atenção!", "Informe o número do primeiro título.")
            Exit Sub
        End If

        DsPagar.parcelamento.Rows.Clear()

        ' When the count equals the formapagto row count, the first row's "qtde" is subtracted
        ' from the first date to get a base date. Each installment then falls at base + its own
        ' row's qtde. For example, with qtde values 30 and 60 and a first date of emission+30, the
        ' base is the emission date and installment 2 falls on emission+60.
        Dim wdt_data As Date = CType(DateEdit1.EditValue, Date)

        If dsTabelas.Tables("formapagto").Rows.Count <> 0 Then
            If SpinEdit1.Value = dsTabelas.Tables("formapagto").Rows.Count Then
                wdt_data = wdt_data.AddDays(dsTabelas.Tables("formapagto").Rows(0)("qtde") * -1)
            End If
        End If

        wc_prefixotitulo = ""
        wc_sufixotitulo = ""
        wc_separatitulo = ""
        wl_letra = False
        wl_numerico = False

        TextEdit1.Text = Trim(TextEdit1.Text)

        ' Separators are tried in this order: "/", ".", "-", "\", and finally a trailing "A". For
        ' example, "123/01" splits into "123" and "01", while "500A" becomes prefix "500" with
        ' suffix "A" and no separator.
        If TextEdit1.Text <> "" Then
            If verificar_texto_existe_string(TextEdit1.Text, "/") = True Then
                wc_separatitulo = "/"
            Else
                If verificar_texto_existe_string(TextEdit1.Text, ".") = True Then
                    wc_separatitulo = "."
                Else
                    If verificar_texto_existe_string(TextEdit1.Text, "-") = True Then
                        wc_separatitulo = "-"
                    Else
                        If verificar_texto_existe_string(TextEdit1.Text, "\") = True Then
                            wc_separatitulo = "\"
                        Else
                            If Mid(TextEdit1.Text, Len(TextEdit1.Text), 1) = "A" Then
                                wc_separatitulo = "A"
                            End If
                        End If
                    End If
                End If
            End If

            If wc_separatitulo <> "" Then
                If wc_separatitulo = "A" Then
                    wc_prefixotitulo = Mid(TextEdit1.Text, 1, Len(TextEdit1.Text) - 1)
                    wc_sufixotitulo = "A"
                    wc_separatitulo = ""
                    wl_letra = True
                Else
                    ' The parts come from conteudo_linha_antestexto and conteudo_linha_apostexto.
                    ' wl_letra here means the title will be built by numero_titulo. It is set for
                    ' a numeric suffix or an "A" suffix.
                    wc_prefixotitulo = conteudo_linha_antestexto(TextEdit1.Text, wc_separatitulo)
                    wc_sufixotitulo = conteudo_linha_apostexto(TextEdit1.Text, wc_separatitulo)

                    If IsNumeric(wc_sufixotitulo) = True Then
                        wl_letra = True
                    End If

                    If wc_sufixotitulo = "A" Then
                        wl_letra = True
                    End If
                End If
            Else
                ' Plain numeric text without a separator is incremented per installment. For
                ' example, "1000" gives 1000, 1001, 1002. Installment 1 keeps the text exactly as
                ' typed.
                If IsNumeric(TextEdit1.Text) = True Then
                    wl_numerico = True
                End If
            End If
        End If

        For wn_parcela = 1 To CInt(SpinEdit1.Value)
            DsPagar.parcelamento.Rows.Add()
            With DsPagar.parcelamento.Rows(DsPagar.parcelamento.Rows.Count - 1)
                If wl_letra = False Then
                    If wl_numerico = True Then
                        If wn_parcela = 1 Then
                            .Item("titulo") = TextEdit1.Text
                        Else
                            .Item("titulo") = Val(TextEdit1.Text) + (wn_parcela - 1)
                        End If
                    Else
                        .Item("titulo") = TextEdit1.Text
                    End If
                Else
                    .Item("titulo") = numero_titulo(wn_parcela, wc_prefixotitulo, wc_sufixotitulo, wc_separatitulo)
                End If

                ' Installment 1 always takes the date field as entered. Later ones use the
                ' matching formapagto row's qtde when the counts match, and otherwise add whole
                ' months to the base. For example, installment 3 of a monthly plan falls two
                ' months after the base.
                If wn_parcela = 1 Then
                    .Item("dtvencimento") = DateEdit1.EditValue
                Else
                    If dsTabelas.Tables("formapagto").Rows.Count <> 0 Then
                        If SpinEdit1.Value = dsTabelas.Tables("formapagto").Rows.Count Then
                            .Item("dtvencimento") = wdt_data.AddDays(dsTabelas.Tables("formapagto").Rows(wn_parcela - 1)("qtde"))
                        Else
                            .Item("dtvencimento") = wdt_data.AddMonths(wn_parcela - 1)
                        End If
                    Else
                        .Item("dtvencimento") = wdt_data.AddMonths(wn_parcela - 1)
                    End If
                End If

                ' Each installment gets the total divided by the count, rounded to cents. For
                ' example, 100 over 3 gives 33.33 each, a sum of 99.99, which makes the divergence
                ' label appear.
                .Item("vloriginal") = Math.Round(CalcEdit3.Value / SpinEdit1.Value, 2)
            End With
        Next

        exibe_oculta_label_divergente()
    End Sub

    ''' <summary>
    ''' Builds the title for installment wn_parcela from the split parts. Any result longer than 15
    ''' characters, and any failure, yields "".
    ''' </summary>
    Public Function numero_titulo(ByVal wn_parcela As Integer, ByVal wc_prefixo As String, ByVal wc_sulfixo As String, ByVal wc_separa As String) As String
        Dim wc_titulo As String = ""

        ' With an "A" suffix, installment 1 keeps "A" and later installments take the letter from
        ' letra_sulfixo. For example, "500A" gives "500B" for installment 2. From installment 27
        ' on, letra_sulfixo returns "", leaving only the prefix and separator.
        If wc_sulfixo = "A" Then
            If wn_parcela = 1 Then
                wc_titulo = wc_prefixo & wc_separa & wc_sulfixo
            Else
                wc_titulo = wc_prefixo & wc_separa & letra_sulfixo(wn_parcela)
            End If

            If Len(wc_titulo) > 15 Then
                wc_titulo = ""
            End If
        Else
            Try
                Dim wn_tamanho_titulo As Integer = Len(wc_sulfixo)
                ' The implicit conversion throws for a non-numeric suffix, which the Catch turns
                ' into "".
                Dim wn_ultimo_numero As Integer = wc_sulfixo

                If wn_parcela = 1 Then
                    wc_titulo = wc_prefixo & wc_separa & wc_sulfixo
                Else
                    ' The number is advanced by installment - 1 and formatted by strzeron with the
                    ' original suffix length. For example, "123/01" at installment 3 gives 1 + 2 =
                    ' 3, passed as strzeron(3, 2).
                    wn_ultimo_numero += wn_parcela - 1
                    wc_titulo = wc_prefixo & wc_separa & strzeron(wn_ultimo_numero, wn_tamanho_titulo)
                End If

                If Len(wc_titulo) > 15 Then
                    wc_titulo = ""
                End If
            Catch ex As Exception
                wc_titulo = ""
            End Try
        End If

        Return wc_titulo
    End Function

    ''' <summary>
    ''' Maps installments 2 to 26 onto the letters B to Z. Installment 1, values above 26 and any
    ''' other input return "".
    ''' </summary>
    Public Function letra_sulfixo(ByVal wn_parcela As Integer) As String
        Dim wc_retorno As String = ""

        Select Case wn_parcela
            Case 2
                wc_retorno = "B"
            Case 3
                wc_retorno = "C"
            Case 4
                wc_retorno = "D"
            Case 5
                wc_retorno = "E"
            Case 6
                wc_retorno = "F"
            Case 7
                wc_retorno = "G"
            Case 8
                wc_retorno = "H"
            Case 9
                wc_retorno = "I"
            Case 10
                wc_retorno = "J"
            Case 11
                wc_retorno = "K"
            Case 12
                wc_retorno = "L"
            Case 13
                wc_retorno = "M"
            Case 14
                wc_retorno = "N"
            Case 15
                wc_retorno = "O"
            Case 16
                wc_retorno = "P"
            Case 17
                wc_retorno = "Q"
            Case 18
                wc_retorno = "R"
            Case 19
                wc_retorno = "S"
            Case 20
                wc_retorno = "T"
            Case 21
                wc_retorno = "U"
            Case 22
                wc_retorno = "V"
            Case 23
                wc_retorno = "W"
            Case 24
                wc_retorno = "X"
            Case 25
                wc_retorno = "Y"
            Case 26
                wc_retorno = "Z"
            Case Else
                wc_retorno = ""
        End Select

        Return wc_retorno
    End Function

    ''' <summary>
    ''' Checks the installments, builds the four tables the save service expects, calls it, and on
    ''' success sets stPagar.confirma and closes the form.
    ''' </summary>
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If DsPagar.parcelamento.Rows.Count = 0 Then
            mensagem("Atenção!", "As parcelas devem ser informadas.")
            Exit Sub
        End If

        Dim wn_aux_codlojaDeposito As Integer = stLoja.codigo
        If stLoja.deposito Then
            wn_aux_codlojaDeposito = stLojaDeposito.codigo
        End If

        Dim wn_ct As Integer
        ' The installments are summed as Single and compared after rounding both sides to cents.
        ' For example, a total of 100 and installments of 33.33 × 3 differ by 0.01, which passes.
        ' A difference above 1 blocks the save unless the installments came from "dup".
        Dim wn_valor_parcelas As Single = 0
        For wn_ct = 0 To DsPagar.parcelamento.Rows.Count - 1
            With DsPagar.parcelamento.Rows(wn_ct)
                wn_valor_parcelas += .Item("vloriginal")
            End With
        Next

        Dim wn_aux_1 As Single = Math.Round(wn_valor_parcelas, 2)
        Dim wn_aux_2 As Single = Math.Round(CalcEdit3.Value, 2)
        Dim wn_aux_3 As Single = wn_aux_1 - wn_aux_2

        If wn_aux_3 < 0 Then
            wn_aux_3 = wn_aux_3 * (-1)
        End If

        If wl_duplicatasconferidas = False Then
            If wn_aux_3 > 1 Then
                mensagem("Atenção!", "Valor das parcelas não pode ser diferente do valor total.")
                Exit Sub
            End If
        End If

        If confirma("Salvar", "Pode salvar o lançamento ?") = False Then
            Exit Sub
        End If

        ' cod_pedido is filled only when every relacao_pedidos row shares the same cod_pedcompra.
        ' Otherwise it is sent as DBNull.
        Dim wl_mais_de_um_pedido As Boolean = False
        If dsTabelas.Tables("relacao_pedidos").Rows.Count > 1 Then
            wl_mais_de_um_pedido = verifica_mais_de_um_pedido(dsTabelas.Tables("relacao_pedidos"))
        End If

        ' Four tables are sent: the header with one row, one title per installment, the distinct
        ' order codes, and one receipt code per relacao_pedidos row.
        Dim tbCabecalho As New DataTable("cabecalho")
        tbCabecalho.Columns.Add("nota", GetType(String))
        tbCabecalho.Columns.Add("cod_ccusto", GetType(Integer))
        tbCabecalho.Columns.Add("cod_fornecedor", GetType(Integer))
        tbCabecalho.Columns.Add("cod_grupo", GetType(Integer))
        tbCabecalho.Columns.Add("cod_subgrupo", GetType(Integer))
        tbCabecalho.Columns.Add("dtemissao", GetType(Date))
        tbCabecalho.Columns.Add("vlbruto", GetType(Decimal))
        tbCabecalho.Columns.Add("vldesconto", GetType(Decimal))
        tbCabecalho.Columns.Add("vlliquido", GetType(Decimal))
        tbCabecalho.Columns.Add("cod_pedido", GetType(Integer))
        tbCabecalho.Columns.Add("cod_usuario", GetType(Integer))
        tbCabecalho.Columns.Add("automatico", GetType(String))
        tbCabecalho.Columns.Add("obs", GetType(String))
        tbCabecalho.Columns.Add("chaveacesso", GetType(String))
        tbCabecalho.Columns.Add("chavecnpj", GetType(String))

        Dim tbTituloIncluir As New DataTable("tituloincluir")
        tbTituloIncluir.Columns.Add("nparcela", GetType(Integer))
        tbTituloIncluir.Columns.Add("titulo", GetType(String))
        tbTituloIncluir.Columns.Add("cod_local", GetType(Integer))
        tbTituloIncluir.Columns.Add("extra", GetType(String))
        tbTituloIncluir.Columns.Add("dtvencimento", GetType(Date))
        tbTituloIncluir.Columns.Add("vloriginal", GetType(Decimal))
        tbTituloIncluir.Columns.Add("vldesconto", GetType(Decimal))
        tbTituloIncluir.Columns.Add("documento", GetType(String))
        tbTituloIncluir.Columns.Add("cod_cc", GetType(Integer))

        Dim tbPedido As New DataTable("pedido")
        tbPedido.Columns.Add("cod_pedido", GetType(Integer))

        Dim tbRecebeCabec As New DataTable("recebecabec")
        tbRecebeCabec.Columns.Add("codigo", GetType(Integer))

        tbCabecalho.Rows.Add()
        With tbCabecalho.Rows(0)
            .Item("nota") = stPagar.numeronf
            .Item("cod_ccusto") = dsTabelas.Tables("ccusto").Rows(0)("codigo")
            .Item("cod_fornecedor") = stPagar.fornecedor_codigo
            .Item("cod_grupo") = dsTabelas.Tables("grupo").Rows(0)("codigo")
            .Item("cod_subgrupo") = dsTabelas.Tables("subgrupo").Rows(0)("codigo")
            .Item("dtemissao") = data12(stPagar.emissaonf)
            .Item("vlbruto") = stPagar.valornf
            .Item("vldesconto") = 0
            .Item("vlliquido") = stPagar.valornf

            If wl_mais_de_um_pedido <> True Then
                .Item("cod_pedido") = dsTabelas.Tables("relacao_pedidos").Rows(0)("cod_pedcompra")
            Else
                .Item("cod_pedido") = DBNull.Value
            End If

            .Item("cod_usuario") = stUsuario.codigo
            .Item("automatico") = "N"
            .Item("obs") = ""
            .Item("chaveacesso") = stPagar.chaveacessonfe
            .Item("chavecnpj") = stPagar.chavecnpjfornecedor
        End With

        For wn_ct = 0 To DsPagar.parcelamento.Rows.Count - 1
            tbTituloIncluir.Rows.Add()
            With tbTituloIncluir.Rows(tbTituloIncluir.Rows.Count - 1)
                .Item("titulo") = DsPagar.parcelamento.Rows(wn_ct).Item("titulo")
                ' Installment numbers are 1-based and follow the grid's row order.
                .Item("nparcela") = wn_ct + 1
                .Item("cod_local") = dsTabelas.Tables("local_titulo").Rows(0)("codigo")
                .Item("extra") = "N"
                .Item("dtvencimento") = data12(DsPagar.parcelamento.Rows(wn_ct).Item("dtvencimento"))
                .Item("vloriginal") = DsPagar.parcelamento.Rows(wn_ct).Item("vloriginal")
                .Item("vldesconto") = 0
                .Item("documento") = ""
                ' A null cod_cc in ccusto is sent as 0.
                If IsDBNull(dsTabelas.Tables("ccusto").Rows(0)("cod_cc")) = True Then
                    .Item("cod_cc") = 0
                Else
                    .Item("cod_cc") = dsTabelas.Tables("ccusto").Rows(0)("cod_cc")
                End If
            End With
        Next

        For wn_ct = 0 To dsTabelas.Tables("relacao_pedidos").Rows.Count - 1
            ' tbPedido is kept free of duplicate codes by verifica_pedido_existe_tabela, while
            ' tbRecebeCabec keeps every row. Rows(wn_ct) matches the row just added because
            ' exactly one row is appended per iteration.
            If verifica_pedido_existe_tabela(dsTabelas.Tables("relacao_pedidos").Rows(wn_ct)("cod_pedcompra"), tbPedido) = False Then
                tbPedido.Rows.Add()
                With tbPedido.Rows(tbPedido.Rows.Count - 1)
                    .Item("cod_pedido") = dsTabelas.Tables("relacao_pedidos").Rows(wn_ct)("cod_pedcompra")
                End With
            End If

            tbRecebeCabec.Rows.Add()
            With tbRecebeCabec.Rows(wn_ct)
                .Item("codigo") = dsTabelas.Tables("relacao_pedidos").Rows(wn_ct)("codigo_recebecabec")
            End With
        Next

        Dim wl_forma_diferente As Boolean = False
        ' True when a payment form existed and the installment count differs from its row count.
        ' For example, 3 formapagto rows but 4 installments.
        If wl_temforma = True And wn_qtdforma <> DsPagar.parcelamento.Rows.Count Then
            wl_forma_diferente = True
        End If

        Dim wl_salvo As Boolean = True
        Dim wl_erro As Boolean = False
        Dim wdt_tabela As DataTable = New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wdt_tabela = WebServiceLocal.frmParcelamentoNota_SalvarNovo(wn_wregcliente, wn_aux_codlojaDeposito, stUsuario.codigo, tbCabecalho, tbTituloIncluir, tbPedido, tbRecebeCabec, wl_forma_diferente)
            Catch ex As Exception
                wl_salvo = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Dim wwss As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                exibir_aguardando()
                wwss = New webLordaNor.ServiceNVSoapClient
                wwss.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                wdt_tabela = wwss.frmParcelamentoNota_SalvarNovo(wn_wregcliente, wn_aux_codlojaDeposito, stUsuario.codigo, tbCabecalho, tbTituloIncluir, tbPedido, tbRecebeCabec, wl_forma_diferente)
            Catch ex As Exception
                wl_salvo = False
            Finally
                fechar_aguardando()
                If wwss IsNot Nothing Then wwss.Abort()
            End Try
        End If

        ' A save fails in three ways: an exception, an empty result table, or vf False, in which
        ' case the server's mensagemerro is shown.
        If wl_salvo = False Then
            erro_comum("Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If wdt_tabela.Rows.Count = 0 Then
            erro_comum("Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If wdt_tabela.Rows(0)("vf") = False Then
            erro_comum(wdt_tabela.Rows(0)("mensagemerro"))
            Exit Sub
        End If

        ' stPagar.confirma is the only success signal left for the caller once the form is
        ' disposed.
        stPagar.confirma = True
        Dispose()
    End Sub

    ''' <summary>
    ''' Scans tbPedido linearly and stops at the first row whose cod_pedido equals the given code.
    ''' </summary>
    Public Function verifica_pedido_existe_tabela(ByVal wn_codpedido As Integer, ByVal tbPedido As DataTable) As Boolean
        Dim wl_retorno As Boolean = False
        Dim nn As Integer

        For nn = 0 To tbPedido.Rows.Count - 1
            With tbPedido.Rows(nn)
                If .Item("cod_pedido") = wn_codpedido Then
                    wl_retorno = True
                    Exit For
                End If
            End With
        Next
        Return wl_retorno
    End Function

    ''' <summary>
    ''' Compares every cod_pedcompra with the first row's and returns True at the first difference.
    ''' It needs at least one row, and is only called when there are more than one.
    ''' </summary>
    Public Function verifica_mais_de_um_pedido(ByVal tbPedido As DataTable) As Boolean
        Dim wl_retorno As Boolean = False
        Dim nn As Integer
        Dim wn_pedido_comparacao As Integer

        wn_pedido_comparacao = tbPedido.Rows(0)("cod_pedcompra")

        For nn = 0 To tbPedido.Rows.Count - 1
            With tbPedido.Rows(nn)
                If .Item("cod_pedcompra") <> wn_pedido_comparacao Then
                    wl_retorno = True
                    Exit For
                End If
            End With
        Next
        Return wl_retorno
    End Function

    ''' <summary>
    ''' Re-evaluates the divergence label each time an edited grid row is committed.
    ''' </summary>
    Private Sub GridView1_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        exibe_oculta_label_divergente()
    End Sub

    ''' <summary>
    ''' Uses the same rounded summation as cmdConfirma_Click but requires an exact match, so even a
    ''' one-cent difference shows the label. It always returns True.
    ''' </summary>
    Public Function exibe_oculta_label_divergente() As Boolean
        Dim wn_ct As Integer
        Dim wn_valor_parcelas As Single = 0
        For wn_ct = 0 To DsPagar.parcelamento.Rows.Count - 1
            With DsPagar.parcelamento.Rows(wn_ct)
                wn_valor_parcelas += .Item("vloriginal")
            End With
        Next

        Dim wn_aux_1 As Single = Math.Round(wn_valor_parcelas, 2)
        Dim wn_aux_2 As Single = Math.Round(CalcEdit3.Value, 2)
        Dim wn_aux_3 As Single = wn_aux_1 - wn_aux_2

        If wn_aux_3 = 0 Then
            lblDivergente.Visible = False
        Else
            lblDivergente.Visible = True
        End If

        Return True
    End Function
End Class
End Namespace
