' Lists the NFC-e records stored in nfce_offlineerro and lets an operator resolve each one. The
' operator can rebuild and re-sign a record's XML from the original sale, cancel or void it
' through ACBr, view its stored XML, or simply delete the record. Each of the five row actions
' reads the selected grid row through wn_linhadev into tbNFCeOfflineErro. Every successful
' resolution ends in excluir_registro_erro, which removes the record from the database and from
' the bound table together. Revalidation chains buscar_codigo_venda, carregar_dsCupom and
' extrair_data_e_aleatorio_xml to rebuild the sale, and it relies on buscar_codigo_venda having
' set wc_cpfaux first.
Imports System.IO
Imports System.Text
Imports System.Xml
Imports System.Data.SqlClient

Namespace DalreNix
Public Class frmNFCeCorrigirErroOffLine
    ''' <summary>
    ''' Error records bound to the grid via NfceofflineerroBindingSource. The row index from
    ''' wn_linhadev(GridView1) is used directly as an index into this table, so its rows have to
    ''' stay in step with the grid.
    ''' </summary>
    Public tbNFCeOfflineErro As New DataTable
    ''' <summary>
    ''' Holds the NFCeHomologacao column read from loja. Only row 0 is used, and it is passed to
    ''' NFCe_gerar_INI as the homologation flag.
    ''' </summary>
    Private tbHomologacao As New DataTable
    ''' <summary>
    ''' Buyer CPF/CNPJ of the sale found by buscar_codigo_venda, trimmed, and empty when the column
    ''' is NULL. cmdRevalidar passes it to NFCe_gerar_INI, so it only holds the right value after
    ''' that lookup has run.
    ''' </summary>
    Dim wc_cpfaux As String

    ''' <summary>
    ''' The table load runs first. If it fails, the form disposes itself and the permission check
    ''' below never runs.
    ''' </summary>
    Private Sub frmNFCeCorrigirErroOffLine_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not carregar_tabelas_locais() Then
            Me.Dispose()
            Return
        End If

        ' All five actions (Revalidar, XML, Cancelar, Inutilizar, Excluir) sit in fraVelmerex, so
        ' only the VELMEREX user can run them. Sair stays available to everyone.
        If stUsuario.descricao = "VELMEREX" Then
            fraVelmerex.Enabled = True
        Else
            fraVelmerex.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Replaces both tables with fresh copies and rebinds the grid. Returns False when a load
    ''' throws or when tb_Vazia flags either table, and Load then closes the form.
    ''' </summary>
    Public Function carregar_tabelas_locais() As Boolean
        tbNFCeOfflineErro.Rows.Clear()

        Try
            exibir_aguardando()

            tbNFCeOfflineErro = carrega_cadastro_padrao("nfce_offlineerro", "codigo", "")
            tbHomologacao = carrega_cadastro_padrao_campos("loja", "NFCeHomologacao", "chave", "")

            fechar_aguardando()

            ' Or evaluates both sides, and either flagged table aborts the method, so the binding
            ' below is set only when both tables loaded.
            If tb_Vazia(tbNFCeOfflineErro) Or tb_Vazia(tbHomologacao) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            ' Binding the new table instance keeps the grid showing the same rows that wn_linhadev
            ' indexes into.
            NfceofflineerroBindingSource.DataSource = tbNFCeOfflineErro

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Rebuilds the NFC-e from the stored sale and re-signs it offline with ACBr. On success the
    ''' new XML is queued through incluir_nfce_offline and the error record is dropped.
    ''' </summary>
    Private Sub cmdRevalidar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdRevalidar.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' Cancelar and Inutilizar apply the same guards. The action stops while emission is
        ' offline. When stNFCe.NFCeDetalhada is set, it also refuses records whose emitting CNPJ
        ' differs from this station's and names the station that owns that CNPJ.
        If verificar_se_offline() Then
            mensagem("Atenção!", "Sistema de emissão de NFC-e está offline no momento.")
            Exit Sub
        End If

        Dim wc_CNPJvenda As String = tbNFCeOfflineErro.Rows(wn_linhadev(GridView1))("cnpjemissor")

        If stNFCe.NFCeDetalhada Then
            If wc_CNPJvenda <> stNFCe.cnpj Then
                Dim wc_caixa As String = AtualizarVersaoNFCe.retorna_caixaestacao_pelo_cnpj(wc_CNPJvenda)
                mensagem("Atenção!", "CNPJ Emissor não é o configurado para o caixa. A operação deve ser realiza no caixa: " & wc_caixa & ".")
                Exit Sub
            End If
        End If

        If confirma("Revalidar", "Deseja revalidar o XML para novo envio ?") = False Then
            Exit Sub
        End If

        Dim wn_numero As Integer
        Dim wn_serie As Integer
        Dim wc_chaveacesso As String
        Dim wc_xml As String

        ' Number, series and access key come from the error record, the sale is found by that key,
        ' and the XML supplies cNF and dhEmi. The rebuilt note therefore reuses the identifying
        ' fields of the failed one.
        With tbNFCeOfflineErro.Rows(wn_linhadev(GridView1))
            wn_numero = .Item("nfcenumero")
            wn_serie = .Item("nfceserie")
            wc_chaveacesso = .Item("chaveacesso")
            wc_xml = .Item("xmlnfe")
        End With

        '   REPROCESSAR XML
        Dim rorigem As Boolean = True
        Dim wn_codvenda As Integer
        ' This call also sets wc_cpfaux, which NFCe_gerar_INI reads later. A result of 0 means not
        ' found or error, and the message was already shown inside the call.
        wn_codvenda = buscar_codigo_venda(wc_chaveacesso)
        If wn_codvenda = 0 Then
            Exit Sub
        End If

        Dim dsCupom As New DataSet
        dsCupom = carregar_dsCupom(wn_codvenda)
        ' carregar_dsCupom removes all its tables on any failure, so zero tables is its error
        ' signal.
        If dsCupom.Tables.Count = 0 Then
            Exit Sub
        End If

        Dim wtb_dadosxml As New DataTable
        wtb_dadosxml = extrair_data_e_aleatorio_xml(wc_xml)
        ' vf stays False unless an ide element was parsed. In that case cNF and dhEmi still hold
        ' placeholder defaults and must not be used.
        If wtb_dadosxml.Rows(0).Item("vf") = False Then
            Exit Sub
        End If

        Dim wn_aleatorio As Integer = wtb_dadosxml.Rows(0).Item("cNF")

        ' The helper dropped the offset, so this is the clock time as written in the XML. It is
        ' re-formatted as day/month/year with 24-hour time.
        Dim wd_dtemissao As Date = wtb_dadosxml.Rows(0).Item("dhEmi")
        Dim wc_dtemissao As String = wd_dtemissao.ToString("dd/MM/yyyy HH:mm:ss")

        ' Builds an empty dataset with three tables (itens, formas, fecha) and the columns that
        ' EmitirNFCe.carregar_dsECF then fills from dsCupom.
        Dim dsECF As New DataSet
        criar_tabela("itens", dsECF, True)
        criar_tabela("formas", dsECF, True)
        criar_tabela("fecha", dsECF, True)
        dsECF.Tables("itens").Columns.Add("codigo", GetType(String))
        dsECF.Tables("itens").Columns.Add("codEAN", GetType(String))
        dsECF.Tables("itens").Columns.Add("descricao", GetType(String))
        dsECF.Tables("itens").Columns.Add("qtd", GetType(Integer))
        dsECF.Tables("itens").Columns.Add("vlbruto", GetType(Single))
        dsECF.Tables("itens").Columns.Add("desconto", GetType(Single))
        dsECF.Tables("itens").Columns.Add("vlliquido", GetType(Single))
        dsECF.Tables("itens").Columns.Add("vltotal", GetType(Single))
        dsECF.Tables("itens").Columns.Add("vltotalbruto", GetType(Single))
        dsECF.Tables("itens").Columns.Add("ncm", GetType(String))
        dsECF.Tables("itens").Columns.Add("unidade", GetType(String))
        dsECF.Tables("itens").Columns.Add("cod_regimeentrada", GetType(Integer))
        dsECF.Tables("itens").Columns.Add("descontototal", GetType(Single))

        dsECF.Tables("formas").Columns.Add("descricao", GetType(String))
        dsECF.Tables("formas").Columns.Add("valor", GetType(Single))
        dsECF.Tables("formas").Columns.Add("parcelas", GetType(Integer))
        dsECF.Tables("formas").Columns.Add("mensagem", GetType(String))
        dsECF.Tables("formas").Columns.Add("codigoforma", GetType(String))

        dsECF.Tables("fecha").Columns.Add("forma", GetType(String))
        dsECF.Tables("fecha").Columns.Add("desconto", GetType(String))
        dsECF.Tables("fecha").Columns.Add("total", GetType(String))
        dsECF.Tables("fecha").Columns.Add("ibpt", GetType(String))
        dsECF.Tables("fecha").Columns.Add("valoribpt", GetType(String))

        If EmitirNFCe.carregar_dsECF(dsCupom, dsECF) = False Then
            Exit Sub
        End If

        ' Row 0 of the loja table decides the homologation flag. wn_totalitens counts the items
        ' only after carregar_dsECF has filled them.
        Dim wb_homolagação As Boolean = tbHomologacao.Rows(0).Item("NFCeHomologacao")
        Dim wn_totalitens As Integer = dsECF.Tables("itens").Rows.Count
        Dim wc_arquivoini As String = EmitirNFCe.NFCe_gerar_INI(wn_aleatorio, dsECF, wc_cpfaux, wn_numero, wn_serie, rorigem, wb_homolagação, wc_dtemissao)
        ' NFCe_gerar_INI signals failure by returning the literal string ERRO.
        If wc_arquivoini = "ERRO" Then
            Exit Sub
        End If

        Dim wtb_retorno As New DataTable

        ' Raises the log level in the shared INI text before initialising. The change is kept in
        ' stNFCe.arquivoINI, so later Cancelar and Inutilizar calls also start with LogNivel=4.
        stNFCe.arquivoINI = stNFCe.arquivoINI.Replace("LogNivel=3", "LogNivel=4")
        If ACBr_Funcoes.ACBr_Inicializar("on", stNFCe.arquivoINI, True) = False Then
            Exit Sub
        End If

        wtb_retorno = ACBr_Funcoes.ACBr_EmitirNFCeOffLine(wc_arquivoini, "ini", wn_totalitens)

        ' On success, XMotivo carries the signed XML rather than a reason text. It goes into
        ' stNFCe.xmlsat and then into the offline queue under the same number, series, CNPJ and
        ' key.
        If wtb_retorno.Rows(0).Item("processado") = False Then
            erro_comum(wtb_retorno.Rows(0).Item("XMotivo"))
        Else
            stNFCe.xmlsat = wtb_retorno.Rows(0).Item("XMotivo")

            incluir_nfce_offline(wn_numero, wn_serie, wc_CNPJvenda, wc_chaveacesso, stNFCe.xmlsat, "")

            ' The error row is deleted only after the note has been queued, using the row index of
            ' the current grid selection.
            excluir_registro_erro(wn_linhadev(GridView1))
            acerta_barra_fila()
        End If

        ' Runs on both outcomes once ACBr_Inicializar has succeeded. All the earlier exits happen
        ' before initialising.
        ACBr_Funcoes.ACBr_Finalizar("on", stNFCe.exibirmensagens)

    End Sub

    ''' <summary>
    ''' Writes the record's stored XML to NFCe\nfeExibir.xml under the current directory. It then
    ''' opens the file with the program associated with .xml files.
    ''' </summary>
    Private Sub cmdXML_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdXML.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        Dim destino_xml As String = ""

        Dim wc_xml As String = Trim(tbNFCeOfflineErro.Rows(wn_linhadev(GridView1))("xmlnfe"))

        ' Trim turns a whitespace-only XML into an empty string, which is rejected here.
        If wc_xml = "" Then
            mensagem("Atenção!", "Não existe XML para esse registro.")
            Exit Sub
        End If

        ' CurDir() follows the process working directory. If the NFCe subfolder is missing,
        ' agrupar_e_gravar throws inside its Try and reports the error.
        destino_xml = CurDir() + "\NFCe\"

        If agrupar_e_gravar(wc_xml, destino_xml) Then
            Try
                ' Process.Start with a file path opens it through the shell association. A failure
                ' there is caught and shown as an error.
                System.Diagnostics.Process.Start(destino_xml + "nfeExibir.xml")

            Catch ex As Exception
                erro_comum(ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Cancels the selected note through ACBr_Cancelar. Only CStat 135 is treated as success, after
    ''' which the cancellation is logged and the error record removed.
    ''' </summary>
    Private Sub cmdCancelar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCancelar.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        If verificar_se_offline() Then
            mensagem("Atenção!", "Sistema de emissão de NFC-e está offline no momento.")
            Exit Sub
        End If

        Dim wc_CNPJvenda As String = tbNFCeOfflineErro.Rows(wn_linhadev(GridView1))("cnpjemissor")

        If stNFCe.NFCeDetalhada Then
            If wc_CNPJvenda <> stNFCe.cnpj Then
                Dim wc_caixa As String = AtualizarVersaoNFCe.retorna_caixaestacao_pelo_cnpj(wc_CNPJvenda)
                mensagem("Atenção!", "CNPJ Emissor não é o configurado para o caixa. A operação deve ser realiza no caixa: " & wc_caixa & ".")
                Exit Sub
            End If
        End If

        Dim wn_numero As Integer
        Dim wn_serie As Integer
        Dim wc_chaveacesso As String

        With tbNFCeOfflineErro.Rows(wn_linhadev(GridView1))
            wn_numero = .Item("nfcenumero")
            wn_serie = .Item("nfceserie")
            wc_chaveacesso = .Item("chaveacesso")
        End With

        ' Confirmation is asked only after the offline and CNPJ checks, so the user is never asked
        ' about a note this station refuses to handle.
        If confirma("Cancelar", "Deseja cancelar a NFC-e Número: " & wn_numero.ToString & " ?") = False Then
            Exit Sub
        End If

        Dim tb_Retorno As New DataTable

        If ACBr_Funcoes.ACBr_Inicializar("on", stNFCe.arquivoINI, True) = False Then
            Exit Sub
        End If
        ' Cancellation uses the access key and emitter CNPJ from the record, not the station's
        ' configured CNPJ.
        tb_Retorno = ACBr_Funcoes.ACBr_Cancelar("on", wc_chaveacesso, wc_CNPJvenda)

        If tb_Retorno.Rows(0).Item("CStat") = 135 Then
            ' Logged with today's date, type X, the access key and the returned cancellation XML.
            ' The error row is deleted only after that.
            incluir_nfce_canceladainutilizada_comunicacao(Today(), wc_CNPJvenda, wn_numero, wn_serie, "X", wc_chaveacesso, 0, tb_Retorno.Rows(0).Item("xmlsatcancela"))
            excluir_registro_erro(wn_linhadev(GridView1))
            acerta_barra_fila()

            mensagem("Cancelamento", tb_Retorno.Rows(0).Item("XMotivo"))
        Else
            erro_comum(tb_Retorno.Rows(0).Item("XMotivo"))
        End If

        ACBr_Funcoes.ACBr_Finalizar("on", stNFCe.exibirmensagens)

    End Sub

    ''' <summary>
    ''' Voids the selected note's number through ACBr_Inutilizar, using the current year and the
    ''' record's series and number. Only CStat 102 counts as success.
    ''' </summary>
    Private Sub cmdInutilizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdInutilizar.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        If verificar_se_offline() Then
            mensagem("Atenção!", "Sistema de emissão de NFC-e está offline no momento.")
            Exit Sub
        End If

        Dim wc_CNPJvenda As String = tbNFCeOfflineErro.Rows(wn_linhadev(GridView1))("cnpjemissor")

        If stNFCe.NFCeDetalhada Then
            If wc_CNPJvenda <> stNFCe.cnpj Then
                Dim wc_caixa As String = AtualizarVersaoNFCe.retorna_caixaestacao_pelo_cnpj(wc_CNPJvenda)
                mensagem("Atenção!", "CNPJ Emissor não é o configurado para o caixa. A operação deve ser realiza no caixa: " & wc_caixa & ".")
                Exit Sub
            End If
        End If

        ' The year comes from today's date, not from the note's emission date in the XML.
        Dim wn_ano As Integer = Today().Year

        Dim wn_numero As Integer
        Dim wn_serie As Integer
        Dim wc_chaveacesso As String

        With tbNFCeOfflineErro.Rows(wn_linhadev(GridView1))
            wn_numero = .Item("nfcenumero")
            wn_serie = .Item("nfceserie")
            wc_chaveacesso = .Item("chaveacesso")
        End With

        If confirma("Inutilizar", "Deseja inutilizar a NFC-e Número: " & wn_numero.ToString & " ?") = False Then
            Exit Sub
        End If

        Dim tb_Retorno As New DataTable

        If ACBr_Funcoes.ACBr_Inicializar("on", stNFCe.arquivoINI, True) = False Then
            Exit Sub
        End If
        tb_Retorno = ACBr_Funcoes.ACBr_Inutilizar("on", wn_ano, wc_CNPJvenda, wn_serie, wn_numero)

        If tb_Retorno.Rows(0).Item("CStat") = 102 Then
            incluir_nfce_canceladainutilizada_comunicacao(Today(), wc_CNPJvenda, wn_numero, wn_serie, "I", "", 0, tb_Retorno.Rows(0).Item("xmlsatcancela"))
            excluir_registro_erro(wn_linhadev(GridView1))
            acerta_barra_fila()
            mensagem("Cancelamento", tb_Retorno.Rows(0).Item("XMotivo"))
        Else
            erro_comum(tb_Retorno.Rows(0).Item("XMotivo"))
        End If

        ACBr_Funcoes.ACBr_Finalizar("on", stNFCe.exibirmensagens)

    End Sub

    ''' <summary>
    ''' Removes the error record from nfce_offlineerro and from the grid without any ACBr call.
    ''' </summary>
    Private Sub cmdExcluir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluir.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        Dim wn_numero As Integer

        With tbNFCeOfflineErro.Rows(wn_linhadev(GridView1))
            wn_numero = .Item("nfcenumero")
        End With

        If confirma("Excluir", "Deseja excluir a NFC-e Número: " & wn_numero.ToString & " ?") = False Then
            Exit Sub
        End If

        excluir_registro_erro(wn_linhadev(GridView1))
        acerta_barra_fila()

    End Sub

    ''' <summary>
    ''' Closes the form by disposing it, the same way Load does on a failed table load.
    ''' </summary>
    Private Sub cmdSair_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair.ItemClick
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Reads the NFC-e XML into a DataSet and returns a one-row table with cNF, dhEmi and the flag
    ''' vf. vf is True only when an ide table was found and both values were read from it.
    ''' </summary>
    Public Function extrair_data_e_aleatorio_xml(ByVal wc_xml As String) As DataTable
        Dim wc_dtemissao As String
        Dim ds As New DataSet

        Dim tb_Retorno As New DataTable
        tb_Retorno.Columns.Add("cNF", GetType(Integer))
        tb_Retorno.Columns.Add("dhEmi", GetType(Date))
        tb_Retorno.Columns.Add("vf", GetType(Boolean))
        ' These defaults (cNF 0, today, vf False) are what the caller receives when the XML has no
        ' ide element or parsing throws.
        tb_Retorno.Rows.Add()
        tb_Retorno.Rows(0).Item("cNF") = 0
        tb_Retorno.Rows(0).Item("dhEmi") = Today()
        tb_Retorno.Rows(0).Item("vf") = False

        wc_dtemissao = ""

        Try
            Using reader As StringReader = New StringReader(wc_xml)
                Using xmlFile As XmlReader = XmlReader.Create(reader)
                    ' ReadXml infers one table per element that has child elements, so the ide
                    ' element becomes table ide. Only its first row is read.
                    ds.ReadXml(xmlFile)
                End Using
            End Using

            If ds.Tables.Contains("ide") Then
                wc_dtemissao = ds.Tables("ide").Rows(0).Item("dhEmi")

                tb_Retorno.Rows(0).Item("cNF") = ds.Tables("ide").Rows(0).Item("cNF")

                ' DateTimeOffset.Parse accepts the offset suffix, and .DateTime discards it. The
                ' wall-clock time from the XML is kept instead of being converted to local time.
                tb_Retorno.Rows(0).Item("dhEmi") = DateTimeOffset.Parse(wc_dtemissao).DateTime
                tb_Retorno.Rows(0).Item("vf") = True
            End If

        Catch ex As Exception
            ' Errors are shown and swallowed, and the default row with vf False is still returned.
            erro_comum(Err.Description)
        End Try

        Return tb_Retorno
    End Function

    ''' <summary>
    ''' Finds the sale whose sat_chaveacesso matches the key and returns its codigo. Returns 0 when
    ''' no row exists or the query fails, and also stores the sale's cpfcnpj in wc_cpfaux.
    ''' </summary>
    Public Function buscar_codigo_venda(ByVal wc_chaveacesso As String) As Integer
        Dim wn_retorno As Integer
        wn_retorno = 0

        Dim comandoSQL_L As New Data.SqlClient.SqlCommand

        comandoSQL_L.Connection = cnLoja

        ' top 1 with descending codigo picks the newest sale when several share the same access
        ' key.
        comandoSQL_L.CommandText = "select top 1 codigo,cpfcnpj from venda_cabec where sat_chaveacesso=@psat_chaveacesso order by codigo desc"
        comandoSQL_L.Parameters.Add("psat_chaveacesso", SqlDbType.VarChar)
        comandoSQL_L.Parameters("psat_chaveacesso").Value = wc_chaveacesso
        ' Cleared before the query, so a miss leaves it empty instead of holding a previous
        ' lookup's value.
        wc_cpfaux = ""

        Try
            abrir_cnSQL(cnLoja)
            Dim dr_reader As SqlDataReader = comandoSQL_L.ExecuteReader

            ' A NULL cpfcnpj leaves wc_cpfaux empty.
            If dr_reader.Read() Then
                ' GetInt32 requires codigo to come back as an int column.
                wn_retorno = dr_reader.GetInt32(0)
                wc_cpfaux = If(dr_reader.IsDBNull(1), "", Trim(dr_reader.GetString(1)))
            End If

            dr_reader.Close()
            comandoSQL_L.ExecuteNonQuery()
            fechar_cn(cnLoja)

            ' A missing sale is reported here, so callers only need to test for 0.
            If wn_retorno = 0 Then
                erro_comum("Venda relacionada não encontrada.")
            End If

        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            wn_retorno = 0
        End Try

        Return wn_retorno
    End Function

    ''' <summary>
    ''' Loads the sale header, items, payments and categories, and maps them into a dsCupomFiscal.
    ''' The result has one cupom_cabec row, one cupom_item row per sold item, and cupom_formas rows
    ''' for payments and exchange credit. On any failure it returns the dataset with all tables
    ''' removed.
    ''' </summary>
    Public Function carregar_dsCupom(ByVal wn_codvenda As Integer) As DataSet
        Dim wds_Retorno As New dsCupomFiscal

        Dim comandoSQL_L As SqlClient.SqlCommand
        Dim adapterSQL_L As SqlClient.SqlDataAdapter

        Dim wtb_cabec As New DataTable
        Dim wtb_itens As New DataTable
        Dim wtb_mod As New DataTable
        Dim wtb_cat As New DataTable

        comandoSQL_L = New SqlClient.SqlCommand
        comandoSQL_L.Connection = cnLoja
        comandoSQL_L.CommandText = "select * from venda_cabec where codigo=@pcodigo"
        comandoSQL_L.Parameters.Add("pcodigo", SqlDbType.Int)
        comandoSQL_L.Parameters("pcodigo").Value = wn_codvenda

        Dim comandoSQL_Item As New SqlClient.SqlCommand
        comandoSQL_Item.Connection = cnLoja

        ' The inner joins drop any item whose product, model, color, size, unit, brand or category
        ' row is missing, so such items never reach the coupon.
        comandoSQL_Item.CommandText = "select modelo.descricao as modelo_descricao,modelo_cor.cor_aux,tamanho.descricao as tamanho_descricao,produto.codbarras,isnull(produto.codEAN,'') as codEAN," &
                                  "venda_item.qtde,venda_item.precoliquido,venda_item.precopadrao,venda_item.desconto_v,venda_item.precototal,venda_item.operacao," &
                                  "modelo.tributos_aproximados,modelo.ifederal,modelo.iestadual,modelo.ncm,modelo.cod_categoria," &
                                  "unidade.descricao as unidade_descricao,marca.descricao as marca_descricao,categoria.descricao as categoria_descricao," &
                                  "modelo.cod_regimeentrada" &
                                  " from venda_item" &
                                  " inner join produto on venda_item.cod_produto=produto.codigo" &
                                  " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo" &
                                  " inner join modelo on modelo_cor.cod_modelo=modelo.codigo" &
                                  " inner join tamanho on produto.cod_tamanho=tamanho.codigo" &
                                  " inner join unidade on modelo.cod_unidade=unidade.codigo" &
                                  " inner join marca on modelo.cod_marca=marca.codigo" &
                                  " inner join categoria on modelo.cod_categoria=categoria.codigo" &
                                  " where venda_item.cod_venda=@pcod_venda order by venda_item.codigo"

        comandoSQL_Item.Parameters.Add("pcod_venda", SqlDbType.Int)
        comandoSQL_Item.Parameters("pcod_venda").Value = wn_codvenda

        Dim comandoSQL_Forma As New SqlClient.SqlCommand
        comandoSQL_Forma.Connection = cnLoja

        comandoSQL_Forma.CommandText = "select * from venda_financeiro" &
                                  " inner join venda_pagto on venda_financeiro.cod_vendapagto=venda_pagto.codigo" &
                                  " where cod_venda=@pcod_venda"

        comandoSQL_Forma.Parameters.Add("pcod_venda", SqlDbType.Int)
        comandoSQL_Forma.Parameters("pcod_venda").Value = wn_codvenda

        Dim comandoSQL_Categoria As New SqlClient.SqlCommand
        ' Categories come from cnLog, not cnLoja. The table lets EmitirNFCe.NCM_Categoria look up
        ' a category's ncmpadrao.
        comandoSQL_Categoria.Connection = cnLog

        comandoSQL_Categoria.CommandText = "select codigo,ncmpadrao from categoria"

        Try
            ' Fill opens a closed connection itself and closes it again afterwards, so no explicit
            ' open is needed here.
            adapterSQL_L = New SqlClient.SqlDataAdapter(comandoSQL_L)
            adapterSQL_L.Fill(wtb_cabec)

            adapterSQL_L = New SqlClient.SqlDataAdapter(comandoSQL_Item)
            adapterSQL_L.Fill(wtb_itens)

            adapterSQL_L = New SqlClient.SqlDataAdapter(comandoSQL_Forma)
            adapterSQL_L.Fill(wtb_mod)

            adapterSQL_L = New SqlClient.SqlDataAdapter(comandoSQL_Categoria)
            adapterSQL_L.Fill(wtb_cat)

        Catch ex As Exception
            erro_comum("FILL TABELAS - " & Err.Description)
            ' Removing all tables is the failure signal the caller checks with Tables.Count = 0.
            wds_Retorno.Tables.Clear()
            Return wds_Retorno
        End Try

        Try
            Dim wn_item As Integer
            Dim wn_itemDev As Integer

            Dim codigoPedido As String
            Dim wc_descricao As String

            Dim wn_troca As Single

            With wds_Retorno
                wds_Retorno.Tables("cupom_cabec").Rows.Add()

                ' An empty header result makes Rows(0) throw. That lands in the Catch below, which
                ' also returns an emptied dataset.
                With .Tables("cupom_cabec").Rows(0)
                    If IsDBNull(wtb_cabec.Rows(0).Item("cliente")) Then
                        .Item("nome") = ""
                    Else
                        .Item("nome") = acentos(wtb_cabec.Rows(0).Item("cliente"), True)
                    End If
                    .Item("codigopedidovenda") = wtb_cabec.Rows(0).Item("cod_pedido")
                End With

                wc_descricao = ""
                wn_troca = 0.0
                codigoPedido = ""

                ' Only items with operacao S become coupon lines. Every other item adds its
                ' precototal, with the sign flipped, to wn_troca; for example, two such items with
                ' precototal 30 and 20 give wn_troca = -50.
                For i = 0 To wtb_itens.Rows.Count - 1
                    With wtb_itens.Rows(i)

                        If wtb_itens.Rows(i).Item("operacao") = "S" Then
                            If stLoja.OrdemImpressaoCupom = 1 Then
                                ' Example: model CAMISETA POLO MANGA CURTA, color AZUL MARINHO and
                                ' size G give CAMISETA POLO MAN AZUL G. Each part is cut to 17, 5
                                ' and 5 characters and trimmed, and the whole is then capped at 29
                                ' characters.
                                wc_descricao = Trim(Mid(wtb_itens.Rows(i).Item("modelo_descricao"), 1, 17)) & " " & Trim(Mid(wtb_itens.Rows(i).Item("cor_aux"), 1, 5)) & " " & Trim(Mid(wtb_itens.Rows(i).Item("tamanho_descricao"), 1, 5))
                                wc_descricao = Trim(wc_descricao)
                                wc_descricao = Mid(wc_descricao, 1, 29)
                                wc_descricao = acentos(wc_descricao, True)
                            Else
                                ' The other layout joins brand, category and model, 20 characters
                                ' each, with no overall length cap.
                                wc_descricao = Trim(Mid(wtb_itens.Rows(i).Item("marca_descricao"), 1, 20)) & " " & Trim(Mid(wtb_itens.Rows(i).Item("categoria_descricao"), 1, 20)) & " " & Trim(Mid(wtb_itens.Rows(i).Item("modelo_descricao"), 1, 20))
                                wc_descricao = Trim(wc_descricao)
                                wc_descricao = acentos(wc_descricao, True)
                            End If

                            wds_Retorno.Tables("cupom_item").Rows.Add()
                            wn_itemDev = wds_Retorno.Tables("cupom_item").Rows.Count - 1

                            wds_Retorno.Tables("cupom_item").Rows(wn_itemDev).Item("codigo") = wtb_itens.Rows(i).Item("codbarras")
                            wds_Retorno.Tables("cupom_item").Rows(wn_itemDev).Item("codEAN") = wtb_itens.Rows(i).Item("codEAN")
                            wds_Retorno.Tables("cupom_item").Rows(wn_itemDev).Item("descricao") = wc_descricao
                            wds_Retorno.Tables("cupom_item").Rows(wn_itemDev).Item("qtd") = wtb_itens.Rows(i).Item("qtde")
                            wds_Retorno.Tables("cupom_item").Rows(wn_itemDev).Item("preco") = wtb_itens.Rows(i).Item("precoliquido")
                            wds_Retorno.Tables("cupom_item").Rows(wn_itemDev).Item("precobruto") = wtb_itens.Rows(i).Item("precopadrao")
                            wds_Retorno.Tables("cupom_item").Rows(wn_itemDev).Item("desconto_v") = wtb_itens.Rows(i).Item("desconto_v")
                            wds_Retorno.Tables("cupom_item").Rows(wn_itemDev).Item("tributos_aproximados") = wtb_itens.Rows(i).Item("tributos_aproximados")
                            wds_Retorno.Tables("cupom_item").Rows(wn_itemDev).Item("ifederal") = wtb_itens.Rows(i).Item("ifederal")
                            wds_Retorno.Tables("cupom_item").Rows(wn_itemDev).Item("iestadual") = wtb_itens.Rows(i).Item("iestadual")
                            ' A NULL or blank NCM on the model falls back to the category's NCM
                            ' looked up in wtb_cat.
                            If IsDBNull(wtb_itens.Rows(i).Item("ncm")) Then
                                wds_Retorno.Tables("cupom_item").Rows(wn_itemDev).Item("ncm") = EmitirNFCe.NCM_Categoria(wtb_cat, CInt(wtb_itens.Rows(i).Item("cod_categoria")))
                            Else
                                If Trim(wtb_itens.Rows(i).Item("ncm")) = "" Then
                                    wds_Retorno.Tables("cupom_item").Rows(wn_itemDev).Item("ncm") = EmitirNFCe.NCM_Categoria(wtb_cat, CInt(wtb_itens.Rows(i).Item("cod_categoria")))
                                Else
                                    wds_Retorno.Tables("cupom_item").Rows(wn_itemDev).Item("ncm") = wtb_itens.Rows(i).Item("ncm")
                                End If
                            End If

                            wds_Retorno.Tables("cupom_item").Rows(wn_itemDev).Item("unidade") = acentos(wtb_itens.Rows(i).Item("unidade_descricao"), True)
                            wds_Retorno.Tables("cupom_item").Rows(wn_itemDev).Item("cod_regimeentrada") = wtb_itens.Rows(i).Item("cod_regimeentrada")
                        Else
                            wn_troca = wn_troca + (wtb_itens.Rows(i).Item("precototal") * -1)
                        End If

                    End With
                Next

                ' -1 means no payment row has cod_grupo 1. Otherwise the first such row is moved
                ' to the front of cupom_formas and labeled Dinheiro.
                wn_item = -1

                For i = 0 To wtb_mod.Rows.Count - 1
                    With wtb_mod.Rows(i)
                        If wtb_mod.Rows(i).Item("cod_grupo") = 1 Then
                            wn_item = i
                            Exit For
                        End If
                    End With
                Next

                If wn_item <> -1 Then
                    wds_Retorno.Tables("cupom_formas").Rows.Add()
                    wds_Retorno.Tables("cupom_formas").Rows(0).Item("descricao") = "Dinheiro"
                    wds_Retorno.Tables("cupom_formas").Rows(0).Item("valor") = wtb_mod.Rows(wn_item).Item("valor")
                    wds_Retorno.Tables("cupom_formas").Rows(0).Item("parcelas") = 1
                End If

                ' The remaining payments follow in query order with their own descricao_cupom. For
                ' example, rows card, grupo-1 row, pix come out as Dinheiro, card, pix; any later
                ' cod_grupo 1 rows also land here under their own labels.
                For i = 0 To wtb_mod.Rows.Count - 1
                    If i <> wn_item Then
                        With wtb_mod.Rows(i)
                            wds_Retorno.Tables("cupom_formas").Rows.Add()
                            wds_Retorno.Tables("cupom_formas").Rows(wds_Retorno.Tables("cupom_formas").Rows.Count - 1).Item("descricao") = .Item("descricao_cupom")
                            wds_Retorno.Tables("cupom_formas").Rows(wds_Retorno.Tables("cupom_formas").Rows.Count - 1).Item("valor") = .Item("valor")
                            wds_Retorno.Tables("cupom_formas").Rows(wds_Retorno.Tables("cupom_formas").Rows.Count - 1).Item("parcelas") = .Item("parcelas")
                        End With
                    End If
                Next

                ' Exchange credit is appended last, as a single TROCA payment with one installment
                ' carrying wn_troca as its value.
                If wn_troca <> 0 Then
                    wds_Retorno.Tables("cupom_formas").Rows.Add()
                    wds_Retorno.Tables("cupom_formas").Rows(wds_Retorno.Tables("cupom_formas").Rows.Count - 1).Item("descricao") = "TROCA"
                    wds_Retorno.Tables("cupom_formas").Rows(wds_Retorno.Tables("cupom_formas").Rows.Count - 1).Item("valor") = wn_troca
                    wds_Retorno.Tables("cupom_formas").Rows(wds_Retorno.Tables("cupom_formas").Rows.Count - 1).Item("parcelas") = 1
                End If

                Return wds_Retorno
            End With

        Catch ex As Exception
            erro_comum("POPULAR TABELAS - " & Err.Description)
            wds_Retorno.Tables.Clear()
            Return wds_Retorno
        End Try
    End Function

    ''' <summary>
    ''' Writes the XML text to nfeExibir.xml in wc_destino, replacing any previous file. Returns
    ''' False only when writing throws, and returns True for empty text even though nothing is
    ''' written.
    ''' </summary>
    Public Function agrupar_e_gravar(ByVal wc_xml As String, ByVal wc_destino As String) As Boolean

        Try
            Dim arquivo As String
            Dim linha As String

            arquivo = wc_destino & "nfeExibir.xml"

            linha = wc_xml

            If linha <> "" Then
                ' A StreamWriter built from a path creates or truncates the file and writes UTF-8.
                Dim writer As New StreamWriter(arquivo)
                writer.Write(linha)
                writer.Close()
            End If

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Deletes the nfce_offlineerro record behind the given table row inside a transaction, then
    ''' removes that row from tbNFCeOfflineErro. If opening or deleting fails, it returns False and
    ''' leaves both in place.
    ''' </summary>
    Public Function excluir_registro_erro(ByVal wn_linha As Integer) As Boolean

        ' The key is read up front because the row leaves the table once the delete has committed.
        Dim wn_codigo As Integer = tbNFCeOfflineErro.Rows(wn_linha).Item("codigo")

        Dim comandoSQL_L As New SqlClient.SqlCommand

        comandoSQL_L.Connection = cnLoja
        comandoSQL_L.CommandText = "delete from nfce_offlineerro where codigo=@pcodigo"
        comandoSQL_L.Parameters.Add("pcodigo", SqlDbType.Int)
        comandoSQL_L.Parameters("pcodigo").Value = wn_codigo

        Dim tr_transacao As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cnLoja)
            tr_transacao = cnLoja.BeginTransaction
            comandoSQL_L.Transaction = tr_transacao
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try

        Try
            comandoSQL_L.ExecuteNonQuery()

            ' The local row is touched only after the commit, so a failed delete keeps the grid
            ' and the database in agreement.
            tr_transacao.Commit()
            fechar_cn(cnLoja)

            tbNFCeOfflineErro.Rows(wn_linha).Delete()
            ' Delete followed by AcceptChanges removes the row from the table outright. The
            ' binding source then drops it from the grid, and later row indices shift down by one.
            tbNFCeOfflineErro.AcceptChanges()

        Catch ex As Exception
            tr_transacao.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try

        Return True
    End Function
End Class
End Namespace
