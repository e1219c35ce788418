' Prepares the payables part of an integrated receiving form: it loads lookup tables from a local
' service or a SOAP web service, validates an NF-e access key, fetches the matching repository
' record with its products and duplicates, and fills the invoice fields. validar_chaveacesso is
' the central path: it resets stRepositorio, copies the prod and dup tables into tbProdutosXML and
' tbDuplicatasXML, and checks the supplier CNPJ and the item quantity against frmReceber. It then
' either fills the installment grid through lancamento_automatico_pelo_xml or shows the manual
' payment fields. inicializar_variaveis_PAGAR reopens the grid columns that
' lancamento_automatico_pelo_xml locks and reloads dsTabelas through carrega_dataset_PAGAR, while
' the NCM helpers query a separate admin SOAP service.
Imports System.ServiceModel
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonEdit
Imports System.Data.OleDb
Imports System.Math
Imports DevExpress.Utils
Imports System.Net
Imports DevExpress.XtraEditors.Filtering

Namespace DalreNix
Partial Public Class frmReceberIntegrado
    Inherits DevExpress.XtraEditors.XtraForm

#Region "configuraçOES iniciais da tela"
    ''' <summary>
    ''' Resets state for a new payables entry and returns False only when carrega_dataset_PAGAR
    ''' fails. The column edit and focus flags are restored here because
    ''' lancamento_automatico_pelo_xml turns them off.
    ''' </summary>
    Public Function inicializar_variaveis_PAGAR() As Boolean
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
        ' Loading must come before the formapagto check below, since carrega_dataset_PAGAR
        ' replaces dsTabelas.
        If Not carrega_dataset_PAGAR() Then
            Return False
        End If
        DsPagar.parcelamento.Rows.Clear()
        DateEdit2.DateTime = Today
        SpinEdit1.Value = 1
        TextEdit1.Text = ""
        'define
        If dsTabelas.Tables("formapagto").Rows.Count <> 0 Then
            SpinEdit1.Value = dsTabelas.Tables("formapagto").Rows.Count
            DateEdit2.DateTime = Today.AddDays(dsTabelas.Tables("formapagto").Rows(0)("qtde"))
            wn_qtdforma = dsTabelas.Tables("formapagto").Rows.Count
            wl_temforma = True
        End If
        fraCamposPagar.Visible = False
        Return True
    End Function
    ''' <summary>
    ''' Returns True only when the service call succeeded and each of local_titulo, grupo, subgrupo
    ''' and ccusto has at least one row; each missing table stops with its own message. Before
    ''' loading, it also stores the current access key in stPagar.
    ''' </summary>
    Public Function carrega_dataset_PAGAR() As Boolean
        Dim wi_cod_loja As Integer
        stPagar.chaveacessonfe = txtChaveAcesso.Text
        ' Tables are cleared first so that, if the call fails, no tables from an earlier load
        ' remain.
        dsTabelas.Tables.Clear()
        wi_cod_loja = stLoja.codigo
        ' A store flagged as deposito loads with the code of stLojaDeposito instead of its own.
        If stLoja.deposito Then wi_cod_loja = stLojaDeposito.codigo
        Try
            exibir_aguardando()
            Dim wlconsistencia As Boolean = True
            ' When wc_tipoacesso is "D" the tables come from WebServiceLocal; any other value uses
            ' the SOAP client pointed at wc_cnWeb. A failure is only recorded in wlconsistencia,
            ' so the wait screen closes before the error is shown.
            If wc_tipoacesso = "D" Then
                Try
                    dsTabelas = WebServiceLocal.dsPagar_TabelasGeraisIntegrado(wn_wregcliente, wi_cod_loja, stPedido.codigo)
                Catch ex As Exception
                    wlconsistencia = False
                End Try
            Else
                Try
                    Dim _web As New webLordaNor.ServiceNVSoapClient
                    _web.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    dsTabelas = _web.dsPagar_TabelasGeraisIntegrado(wn_wregcliente, wi_cod_loja, stPedido.codigo)
                    _web.Close()
                Catch ex As Exception
                    wlconsistencia = False
                End Try
            End If
            fechar_aguardando()

            If Not wlconsistencia Then
                erro_comum("Não foi possível acessar o banco de dados.")
                carrega_dataset_PAGAR = False
                Exit Function
            End If
            ' An empty DataSet is treated the same as a failed call.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível acessar o banco de dados.")
                carrega_dataset_PAGAR = False
                Exit Function
            End If

            If dsTabelas.Tables("local_titulo").Rows.Count = 0 Then
                mensagem("Atenção!", "Não foi definido um local para o título. Antes de fazer o lançamento esta configuração deve ser feita na RETAGUARDA.")
                carrega_dataset_PAGAR = False
                Exit Function
            End If
            If dsTabelas.Tables("grupo").Rows.Count = 0 Then
                mensagem("Atenção!", "Não foi definido um GRUPO DE CONTAS para MERCADORIA. Antes de fazer o lançamento esta configuração deve ser feita na RETAGUARDA.")
                carrega_dataset_PAGAR = False
                Exit Function
            End If
            If dsTabelas.Tables("subgrupo").Rows.Count = 0 Then
                mensagem("Atenção!", "Não foi definido um SUBGRUPO DE CONTAS para MERCADORIA. Antes de fazer o lançamento esta configuração deve ser feita na RETAGUARDA.")
                carrega_dataset_PAGAR = False
                Exit Function
            End If
            If dsTabelas.Tables("ccusto").Rows.Count = 0 Then
                mensagem("Atenção!", "Não foi definido um CENTRO DE CUSTO para esta loja. Antes de fazer o lançamento esta configuração deve ser feita na RETAGUARDA.")
                carrega_dataset_PAGAR = False
                Exit Function
            End If
            carrega_dataset_PAGAR = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_dataset_PAGAR = False
        End Try
    End Function
    ''' <summary>
    ''' Appends one installment row per duplicate from the invoice XML, mapping nDup, dVenc and vDup
    ''' to titulo, dtvencimento and vloriginal. It then marks the duplicates as checked and locks
    ''' those three columns so the user cannot alter them. Existing rows are kept, so the grid is
    ''' expected to be empty beforehand.
    ''' </summary>
    Public Function lancamento_automatico_pelo_xml() As Boolean
        For i As Integer = 0 To tbDuplicatasXML.Rows.Count - 1
            DsPagar.parcelamento.Rows.Add()
            ' The row just added is always the last one, so it is addressed by Count - 1.
            With DsPagar.parcelamento.Rows(DsPagar.parcelamento.Rows.Count - 1)
                .Item("titulo") = tbDuplicatasXML.Rows(i).Item("nDup")
                .Item("dtvencimento") = tbDuplicatasXML.Rows(i).Item("dVenc")
                .Item("vloriginal") = tbDuplicatasXML.Rows(i).Item("vDup")
            End With
        Next
        wl_duplicatasconferidas = True
        GridView1.Columns("titulo").OptionsColumn.AllowEdit = False
        GridView1.Columns("dtvencimento").OptionsColumn.AllowEdit = False
        GridView1.Columns("vloriginal").OptionsColumn.AllowEdit = False
        GridView1.Columns("titulo").OptionsColumn.AllowFocus = False
        GridView1.Columns("dtvencimento").OptionsColumn.AllowFocus = False
        GridView1.Columns("vloriginal").OptionsColumn.AllowFocus = False
        Return True
    End Function
    ''' <summary>
    ''' Opens the receiving-date dialog. The confirmation flag is cleared first, so closing the
    ''' dialog without confirming falls back to HOJE with outradatarecebimento False.
    ''' </summary>
    Private Sub fraHoje_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraHoje.CustomButtonClick
        stRecebimento.confirmadatarecebimento = False
        frmDataRecebimentoPedido.ShowDialog()
        If stRecebimento.confirmadatarecebimento Then
            lblDataRecebimento.Text = format_data(stRecebimento.datarecebimento)
            stRecebimento.outradatarecebimento = True
        Else
            lblDataRecebimento.Text = "HOJE"
            stRecebimento.outradatarecebimento = False
        End If
    End Sub
    ''' <summary>
    ''' Asks the admin service whether the NCM code is valid. Any failure shows the error and
    ''' returns False, and the wait screen closes in Finally on every path.
    ''' </summary>
    Public Function validar_ncm(ByVal wc_ncm As String) As Boolean
        Dim wl_valido As Boolean = False
        Try
            exibir_aguardando()

            Dim _web As New webAdmLordaNor.AdmServiceNVSoapClient
            _web.Endpoint.Address = New EndpointAddress(wc_cnWebVelmerex)
            wl_valido = _web.webvelmerex_verifica_ncm(wc_ncm)
            _web.Close()
        Catch ex As Exception
            erro_comum(ex.Message)
            wl_valido = False
        Finally
            fechar_aguardando()
        End Try
        Return wl_valido
    End Function
    ''' <summary>
    ''' Returns a table with columns valido, itotal, ifederal and iestadual. When rates are found,
    ''' itotal is ifederal plus iestadual rounded to 2 places (13.45 + 18 gives 31.45). A service
    ''' table with no rows sets valido False. A result that tb_Vazia reports as empty, or any
    ''' exception, returns the table with zero rows, so callers must check Rows.Count before reading
    ''' row 0.
    ''' </summary>
    Public Function validar_ncm_tributos(ByVal wc_ncm As String) As DataTable
        Dim tabela As New DataTable("retorno")

        tabela.Columns.Add("valido", GetType(Boolean))
        tabela.Columns.Add("itotal", GetType(Single))
        tabela.Columns.Add("ifederal", GetType(Single))
        tabela.Columns.Add("iestadual", GetType(Single))

        tabela.Rows.Add()
        tabela.Rows(0)("valido") = True
        tabela.Rows(0)("itotal") = 0
        tabela.Rows(0)("ifederal") = 0
        tabela.Rows(0)("iestadual") = 0

        Dim tabelaconsulta As New DataTable("tbConsulta")
        Try
            exibir_aguardando()

            Dim _web As New webAdmLordaNor.AdmServiceNVSoapClient
            _web.Endpoint.Address = New EndpointAddress(wc_cnWebVelmerex)
            tabelaconsulta = _web.webvelmerex_verifica_ncm_tributos(wc_ncm)
            _web.Close()
            If tb_Vazia(tabelaconsulta) Then
                tabela.Rows.Clear()
            Else
                If tabelaconsulta.Rows.Count = 0 Then
                    tabela.Rows(0)("valido") = False
                Else
                    tabela.Rows(0)("itotal") = Math.Round(tabelaconsulta.Rows(0)("ifederal") + tabelaconsulta.Rows(0)("iestadual"), 2)
                    tabela.Rows(0)("ifederal") = tabelaconsulta.Rows(0)("ifederal")
                    tabela.Rows(0)("iestadual") = tabelaconsulta.Rows(0)("iestadual")
                End If
            End If
        Catch ex As Exception
            tabela.Rows.Clear()
        Finally
            fechar_aguardando()
        End Try
        Return tabela
    End Function
#End Region
#Region "CHAVE DE ACESSO"
    ''' <summary>
    ''' The result of so_numeros_dev decides whether the keystroke is swallowed. Enter runs the full
    ''' validation with the key required, and focus moves to the invoice number only on success.
    ''' </summary>
    Private Sub txtChaveAcesso_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtChaveAcesso.KeyPress
        e.Handled = so_numeros_dev(e, txtChaveAcesso, False)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If validar_chaveacesso(True) Then
                txtNota.Focus()
            End If
        End If
    End Sub
    Private Sub cmdValidarChave_Click(sender As Object, e As EventArgs) Handles cmdValidarChave.Click
        If validar_chaveacesso(True) Then
            txtNota.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Passes False, which skips the empty, length and validity checks on the key. If the
    ''' repository returns no row, the form then goes to manual entry.
    ''' </summary>
    Private Sub fraChaveAcesso_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraChaveAcesso.CustomButtonClick
        If validar_chaveacesso(False) Then
            txtNota.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Returns True once the invoice fields are filled and the form is ready for confirmation, and
    ''' False on any validation or lookup failure. If the user rejects a quantity divergence, or the
    ''' automatic installment load fails, it also clears stRecebimento.confirma and disposes the
    ''' form.
    ''' </summary>
    Public Function validar_chaveacesso(ByVal wl_informarchave As Boolean) As Boolean
        txtChaveAcesso.Text = Trim(txtChaveAcesso.Text)
        If wl_informarchave Then
            If txtChaveAcesso.Text = "" Then
                mensagem("Atenção!", "Informe a Chave de Acesso da Nota Fiscal.")
                Return False
            End If
            txtChaveAcesso.Text = tira_espacos(txtChaveAcesso.Text)
            ' The 44-character length is checked on the text after tira_espacos has processed it.
            If Not Len(txtChaveAcesso.Text) = 44 Then
                mensagem("Atenção!", "Chave de Acesso deve conter 44 caracteres.")
                Return False
            End If
            If Not validachavenfe(txtChaveAcesso.Text) Then
                mensagem("Atenção!", "Chave de Acesso inválida.")
                Return False
            End If
        End If

        Dim wlconsistencia As Boolean = True
        Dim tbConsulta As New DataSet
        ' The XML tables are emptied before the lookup, so a failed call leaves no rows from a
        ' previous key.
        tbProdutosXML.Rows.Clear()
        tbDuplicatasXML.Rows.Clear()

        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbConsulta = WebServiceLocal.buscar_chaveacesso_repositorio(wn_wregcliente, txtChaveAcesso.Text)
            Catch ex As Exception
                wlconsistencia = False
            End Try
        Else
            Try
                Dim _web As New webLordaNor.ServiceNVSoapClient
                _web.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                tbConsulta = _web.buscar_chaveacesso_repositorio(wn_wregcliente, txtChaveAcesso.Text)
                _web.Close()
            Catch ex As Exception
                wlconsistencia = False
            End Try
        End If
        fechar_aguardando()
        If Not wlconsistencia Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        If tbConsulta.Tables.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        ' stRepositorio is reset before reading, so a key with no repository row leaves
        ' chaveacessonfe empty, which selects the manual branch below.
        stRepositorio.chaveacessonfe = ""
        stRepositorio.numeronf = 0
        stRepositorio.serienf = ""
        stRepositorio.valornf = 0
        stRepositorio.emissaonf = Today
        stRepositorio.cnpj = ""
        stRepositorio.valoricms = 0
        stRepositorio.vdesc = 0
        If tbConsulta.Tables("repositorio").Rows.Count <> 0 Then
            With tbConsulta.Tables("repositorio").Rows(0)
                If .Item("cod_status") = 10 Then 'resumo
                    mensagem("Atenção!", "XML da Nota Fiscal não está disponível. Status = Resumo.")
                    Return False
                End If
                stRepositorio.chaveacessonfe = txtChaveAcesso.Text
                stRepositorio.numeronf = .Item("numeronf")
                stRepositorio.serienf = .Item("serienf")
                stRepositorio.valornf = .Item("valornf")
                stRepositorio.emissaonf = .Item("emissaonf")
                stRepositorio.cnpj = .Item("cnpj")
                stRepositorio.valoricms = .Item("valoricms")
                stRepositorio.vdesc = .Item("vdesc")
            End With
        End If
        ' codigo is reset separately because the cpnota table is read even when repositorio has no
        ' row. A nonzero codigo marks the note as already posted, which hides the duplicates frame
        ' and sets wn_cpnotajalancada.
        stRepositorio.codigo = 0
        If tbConsulta.Tables("cpnota").Rows.Count <> 0 Then
            stRepositorio.codigo = tbConsulta.Tables("cpnota").Rows(0)("codigo")
            stRepositorio.cod_pedido = tbConsulta.Tables("cpnota").Rows(0)("cod_pedido")
        End If
        ' Copy gives the form its own tables, detached from tbConsulta.
        tbProdutosXML = tbConsulta.Tables("prod").Copy

        tbDuplicatasXML = tbConsulta.Tables("dup").Copy

        Dim wl_fornecedorok As Boolean = False
        If stRepositorio.chaveacessonfe <> "" Then
            'Confirmar se o fornecedor tem o cnpj desta nota
            For i As Integer = 0 To frmReceber.dsReceber.Tables("cnpjfornecedor").Rows.Count - 1
                With frmReceber.dsReceber.Tables("cnpjfornecedor").Rows(i)
                    If .Item("cnpj") = stRepositorio.cnpj Then
                        cmbFornecedor.EditValue = .Item("chave")
                        wl_fornecedorok = True
                        Exit For
                    End If
                End With
            Next

            If Not wl_fornecedorok Then
                mensagem("Atenção!", "O CNPJ " & stRepositorio.cnpj & " desta NFe não está cadastrado para o Fornecedor.")
                Return False
            End If

            txtNota.Text = stRepositorio.numeronf
            txtSerie.Text = stRepositorio.serienf
            CalcEdit1.Value = stRepositorio.valornf
            DateEdit1.EditValue = stRepositorio.emissaonf
            wn_vicmsnota = stRepositorio.valoricms

            txtChaveAcesso.Enabled = False
            cmdValidarChave.Enabled = False
            If tbProdutosXML.Rows.Count <> 0 Then
                'verificar se a quantidade informada na frmReceber tem a mesma quantidade informada pelo XML
                Dim wi_qtdxml As Integer = 0
                For i As Integer = 0 To tbProdutosXML.Rows.Count - 1
                    With tbProdutosXML.Rows(i)
                        wi_qtdxml += .Item("qCom")
                    End With
                Next
                ' The XML quantity total is compared with the summary of the receber column in
                ' frmReceber's grid, and a mismatch needs the user's confirmation to go on.
                If wi_qtdxml <> frmReceber.GridView1.Columns("receber").SummaryItem.SummaryValue Then
                    Dim wc_msg As String
                    wc_msg = "Quantidade do Recebimento informada foi " & frmReceber.GridView1.Columns("receber").SummaryItem.SummaryValue & ", divergente da quantidade da NF de " & wi_qtdxml & "." & vbCrLf & "Deseja continuar ?"
                    If Not confirma("Divergência", wc_msg) Then
                        stRecebimento.confirma = False
                        Me.Dispose()
                        Return False
                    End If

                End If
            End If
            ' A note not yet posted (codigo 0) that has XML duplicates gets its installments
            ' filled and locked automatically; without duplicates, the manual payment fields are
            ' shown instead.
            If stRepositorio.codigo = 0 Then
                If tbDuplicatasXML.Rows.Count <> 0 Then
                    If Not lancamento_automatico_pelo_xml() Then
                        stRecebimento.confirma = False
                        Me.Dispose()
                        Return False
                    End If
                Else
                    fraCamposPagar.Visible = True
                End If
                fraDuplicatas.Visible = True
                wn_cpnotajalancada = 0
            Else
                fraDuplicatas.Visible = False
                wn_cpnotajalancada = stRepositorio.codigo
            End If

        Else 'não tem chave de acesso o acesso será manual

            ' On the manual path, the invoice fields and the supplier are unlocked for typing
            ' while the key controls stay disabled, and the note ICMS is set to zero.
            txtNota.Enabled = True
            txtSerie.Enabled = True
            CalcEdit1.Enabled = True
            DateEdit1.Enabled = True
            cmbFornecedor.Enabled = True

            txtNota.Focus()

            txtChaveAcesso.Enabled = False
            cmdValidarChave.Enabled = False

            wn_vicmsnota = 0
            If stRepositorio.codigo = 0 Then
                fraCamposPagar.Visible = True
                fraDuplicatas.Visible = True
                wn_cpnotajalancada = 0
            Else
                fraDuplicatas.Visible = False
                wn_cpnotajalancada = stRepositorio.codigo
            End If
        End If
        ' Reached on both branches once validation passes, revealing the rest of the form and the
        ' confirm button.
        fraTudo.Visible = True
        cmdConfirma.Visible = True
        Return True
    End Function
#End Region

End Class
End Namespace
