' Implements a dialog that collects the supplier invoice details (number, series, value, issue
' date, access key, supplier CNPJ and per-model NCM codes) before an order is received. State is
' exchanged through the shared structures stRecebimento and stRepositorio and through the tables
' held by frmReceber. On load, the manual fields are locked and only the access key can be
' entered. Validating the key fills the fields from the repository data, or unlocks them for
' manual entry when the key is not found there. Confirm checks every field, validates each NCM
' against a SOAP service, writes the results back to stRecebimento with confirma = True and
' disposes the form; Cancel sets confirma = False.
Imports System.Math
Imports System.ServiceModel
Namespace DalreNix
Public Class frmReceberDetalhesCompleto
    'remove botao x.
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' When True, Confirm stamps the CNPJ of the chosen supplier key on every row of the "marcas"
    ''' table; Load sets it to False.
    ''' </summary>
    Private wl_solicitarcnpj As Boolean
    ''' <summary>
    ''' Holds the repository valoricms of a validated access key, and zero in manual mode; Confirm
    ''' copies it to stRecebimento.vicmsnota.
    ''' </summary>
    Private wn_vicmsnota As Single
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim myCp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    ''' <summary>
    ''' Starts from today as the receiving date and prefills the invoice from stRecebimento; the
    ''' issue date is blanked when there is no invoice number yet.
    ''' </summary>
    Private Sub frmReceberDetalhesCompleto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'atribui o titulo da janela de acordo com o que eh necessario priorizar
        Dim VL_CONTINUAR = True
        stRecebimento.outradatarecebimento = False
        stRecebimento.datarecebimento = Today
        lblDataRecebimento.Text = "HOJE"
        Text = stRecebimento.tituloformulario

        lblPedido.Text = stRecebimento.labelpedido
        lblFornecedor.Text = stRecebimento.labelfornecedor
        txtNota.Text = stRecebimento.numeronota
        txtSerie.Text = ""
        CalcEdit1.Value = stRecebimento.valornota
        If stRecebimento.numeronota = "" Then
            DateEdit1.EditValue = DBNull.Value
        Else
            DateEdit1.EditValue = stRecebimento.emissaonota
        End If
        'ao entrar monta o combobox com todos os cnpj do fornecedor
        wl_solicitarcnpj = False

        ' The CNPJ combo lists the frmReceber rows by "chave", so EditValue always holds a chave
        ' and never a CNPJ.
        CnpjfornecedorBindingSource.DataSource = frmReceber.dsReceber.Tables("cnpjfornecedor")
        ' With no CNPJ registered the dialog cannot proceed, with exactly one it is preselected,
        ' and with several the user must choose.
        Select Case frmReceber.dsReceber.Tables("cnpjfornecedor").Rows.Count
            Case 0
                mensagem("Atenção!", "Não existe CNPJ cadastrado para o Fornecedor. Retaguarda deve fazer o cadastro antes do recebimento do pedido.")
                VL_CONTINUAR = False
            Case 1
                cmbFornecedor.EditValue = frmReceber.dsReceber.Tables("cnpjfornecedor").Rows(0)("chave")
            Case Else
                'vai ser informado
                cmbFornecedor.EditValue = Nothing

        End Select

        ' The NCM frame appears only when frmReceber has models that need an NCM code; Confirm
        ' checks fraNCM.Visible to decide whether to validate them.
        If frmReceber.tbmodelos_ncm.Rows.Count <> 0 Then
            ModelosncmBindingSource.DataSource = frmReceber.tbmodelos_ncm
            monta_tela_tamanho(True)
        Else
            monta_tela_tamanho(False)
        End If
        fraHoje.Visible = True
        tilAlterarData.Visible = True

        If VL_CONTINUAR = False Then
            Dispose()
        End If

        'habilita validar pela chave

        txtChaveAcesso.Text = stRepositorio.chaveacessonfe
        wn_vicmsnota = 0
        ' The manual invoice fields stay locked until validar_chaveacesso or the frame's custom
        ' button chooses between XML data and manual entry.
        txtNota.Enabled = False
        txtSerie.Enabled = False
        CalcEdit1.Enabled = False
        DateEdit1.Enabled = False
        cmbFornecedor.Enabled = False


        txtChaveAcesso.Enabled = True
        cmdValidarChave.Enabled = True



    End Sub


    ''' <summary>
    ''' Each check shows one message and returns at the first failure, so nothing is written to
    ''' stRecebimento until every check passes and the user confirms.
    ''' </summary>
    Private Sub tilCConfirmar_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tilCConfirmar.ItemClick


        txtNota.Text = Trim(txtNota.Text)
        txtSerie.Text = Trim(txtSerie.Text)
        If txtNota.Text = "" Then
            mensagem("Atenção!", "Informe o número da nota fiscal.")
            txtNota.Focus()
            Return
        End If
        If txtSerie.Text = "" Then
            mensagem("Atenção!", "Informe a série da nota fiscal.")
            txtSerie.Focus()
            Return
        End If


        If CalcEdit1.Value = 0 Then
            mensagem("Atenção!", "Informe o valor da nota fiscal.")
            CalcEdit1.Focus()
            Return
        End If

        If Not IsDate(DateEdit1.EditValue) Then
            mensagem("Atenção!", "Data de emissão da nota fiscal inválida.")
            DateEdit1.Focus()
            Return
        End If

        If DateEdit1.DateTime > Today Then
            mensagem("Atenção!", "Data de emissão da nota fiscal não pode ser maior que hoje.")
            DateEdit1.Focus()
            Return
        End If

        ' Accepts issue dates from three calendar months back up to today, inclusive at both ends.
        If DateEdit1.DateTime < Today.AddMonths(-3) Then
            mensagem("Atenção!", "Data de emissão da nota fiscal inválida. Menor que 3 meses.")
            DateEdit1.Focus()
            Return
        End If
        ' An empty key is allowed here (manual mode); a non-empty key must still pass the same
        ' length and check-digit tests as validar_chaveacesso.
        txtChaveAcesso.Text = tira_espacos(txtChaveAcesso.Text)
        If txtChaveAcesso.Text <> "" Then
            If Len(txtChaveAcesso.Text) <> 44 Then
                mensagem("Atenção!", "Chave de Acesso deve conter 44 caracteres.")
                Return
            End If
            If Not validachavenfe(txtChaveAcesso.Text) Then
                mensagem("Atenção!", "Chave de Acesso inválida.")
                Return
            End If
        End If


        ' Zero or less means no supplier CNPJ has been chosen in the combo.
        If cmbFornecedor.EditValue <= 0 Then
            mensagem("Atenção!", "Selecione o fornecedor com CNPJ correspondente a Nota Fiscal.")
            Return
        End If
        'sempre verifica se uma vez informado o NCM se valido ou nao
        If fraNCM.Visible Then
            ' Commits any pending grid edit so the value typed last is in the table before it is
            ' read.
            ModelosncmBindingSource.EndEdit()
            Dim ni As Integer
            Dim WC_NCM As String
            For ni = 0 To frmReceber.tbmodelos_ncm.Rows.Count - 1
                With frmReceber.tbmodelos_ncm(ni)
                    If IsDBNull(.Item("ncm")) Then
                        WC_NCM = ""
                    Else
                        WC_NCM = Trim(.Item("ncm"))
                    End If
                    If WC_NCM = "" Then
                        mensagem("Atenção!", "Informe o NCM constante na Nota Fiscal para a Referência/Modelo: " & .Item("descricao") & ".")
                        Return
                    End If
                End With
            Next
        End If

        Dim tb_retorno As New DataTable
        If confirma("Confirma", stRecebimento.perguntaformulario) Then
            'validar todos os NCM lidos
            If fraNCM.Visible Then
                Dim ni As Integer
                ' Calls the service once per model and stops at the first failure; AcceptChanges
                ' runs only when every row passed, so an early return leaves earlier rows with tax
                ' columns set but uncommitted.
                For ni = 0 To frmReceber.tbmodelos_ncm.Rows.Count - 1
                    With frmReceber.tbmodelos_ncm(ni)
                        tb_retorno.Rows.Clear()
                        tb_retorno = validar_ncm_tributos(.Item("ncm"))
                        'erro no webservice velmerex
                        If tb_retorno.Rows.Count = 0 Then
                            mensagem("Atenção!", "Não foi possível validar NCM.")
                            Return
                        End If
                        'ncm invalido
                        If tb_retorno.Rows(0)("valido") = False Then
                            mensagem("Atenção!", "NCM inválido para Referência/Modelo: " & .Item("descricao") & ".")
                            Return
                        Else
                            'incluir itotal
                            .Item("itotal") = tb_retorno.Rows(0)("itotal")
                            .Item("ifederal") = tb_retorno.Rows(0)("ifederal")
                            .Item("iestadual") = tb_retorno.Rows(0)("iestadual")
                        End If
                    End With
                Next
                frmReceber.tbmodelos_ncm.AcceptChanges()
            End If
            If wl_solicitarcnpj Then
                'atualiza cnpj do fornecedor em marcas incluidos pechinchas e reposicao (cfe cnpj da NFE)
                Dim wc_cnpj As String
                ' Looks up the "cnpj" column of the row whose "chave" equals the selected combo
                ' value.
                wc_cnpj = find_dataset(frmReceber.dsReceber.Tables("cnpjfornecedor"), "chave", "cnpj", cmbFornecedor.EditValue)
                Dim i As Integer
                For i = 0 To frmReceber.dsReceber.Tables("marcas").Rows.Count - 1
                    With frmReceber.dsReceber.Tables("marcas").Rows(i)
                        .Item("cnpj") = wc_cnpj
                    End With
                Next
                frmReceber.dsReceber.Tables("marcas").AcceptChanges()
            End If


            ' Hands the entered invoice back to the calling form; confirma = True tells the caller
            ' to proceed.
            stRecebimento.numeronota = txtNota.Text
            stRecebimento.serienota = txtSerie.Text
            stRecebimento.valornota = CalcEdit1.Value
            stRecebimento.emissaonota = DateEdit1.DateTime
            stRecebimento.chaveacesso = txtChaveAcesso.Text
            stRecebimento.chavefornecedor = cmbFornecedor.EditValue
            stRecebimento.vicmsnota = wn_vicmsnota
            stRecebimento.confirma = True
            Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Resets confirmadatarecebimento before opening the dialog so that only a confirmation made
    ''' inside it counts; cancelling goes back to "HOJE" and clears outradatarecebimento.
    ''' </summary>
    Private Sub tilAlterarData_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tilAlterarData.ItemClick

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

    Private Sub tilCancelar_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tilCancelar.ItemClick
        stRecebimento.confirma = False
        Dispose()
    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Only toggles the NCM frame and always returns True.
    ''' </summary>
    Function monta_tela_tamanho(wl_ncm As Boolean) As Boolean
        fraNCM.Visible = wl_ncm
        Return True
    End Function
    ''' <summary>
    ''' Asks the administrative service whether an NCM exists; any exception is reported through
    ''' erro_comum and turns into False, and the waiting indicator is closed in every case.
    ''' </summary>
    Function validar_ncm(wc_ncm As String) As Boolean
        Dim wl_valido As Boolean = False
        Try
            exibir_aguardando()
            Dim wsadm = New webAdmLordaNor.AdmServiceNVSoapClient
            wsadm.Endpoint.Address = New EndpointAddress(wc_cnWebVelmerex)
            wl_valido = wsadm.webvelmerex_verifica_ncm(wc_ncm)
            wsadm.Close()

        Catch ex As Exception
            erro_comum(ex.Message)
            wl_valido = False
        Finally
            fechar_aguardando()
        End Try

        Return wl_valido

    End Function
    ''' <summary>
    ''' Always returns a one-column-set table: one row with valido and the three tax rates on
    ''' success, one row with valido = False when the service returns no rows, and no rows at all on
    ''' an empty result or an exception.
    ''' </summary>
    Function validar_ncm_tributos(wc_ncm As String) As DataTable
        'valido = true itotal = 0 ifederal = 0 iestadual = 0 
        Dim tb_retorno As New DataTable("retorno")
        tb_retorno.Columns.Add("valido", GetType(Boolean))
        tb_retorno.Columns.Add("itotal", GetType(Single))
        tb_retorno.Columns.Add("ifederal", GetType(Single))
        tb_retorno.Columns.Add("iestadual", GetType(Single))

        tb_retorno.Rows.Add()

        tb_retorno.Rows(0)("valido") = True
        ' Defaults represent a valid NCM with zero rates, which is what the caller receives if the
        ' service result has rows but the branch below is not reached.
        tb_retorno.Rows(0)("itotal") = 0
        tb_retorno.Rows(0)("ifederal") = 0
        tb_retorno.Rows(0)("iestadual") = 0

        Dim tb_consulta As New DataTable("tbConsulta")
        Dim wsadm As webAdmLordaNor.AdmServiceNVSoapClient = Nothing

        Try
            exibir_aguardando()
            wsadm = New webAdmLordaNor.AdmServiceNVSoapClient
            wsadm.Endpoint.Address = New EndpointAddress(wc_cnWebVelmerex)
            tb_consulta = wsadm.webvelmerex_verifica_ncm_tributos(wc_ncm)
            If tb_Vazia(tb_consulta) Then
                tb_retorno.Rows.Clear()
            Else
                If tb_consulta.Rows.Count = 0 Then
                    tb_retorno.Rows(0)("valido") = False
                Else
                    'valores zerados 2 casas decimais
                    tb_retorno.Rows(0)("itotal") = Round(tb_consulta.Rows(0)("ifederal") + tb_consulta.Rows(0)("iestadual"), 2)
                    tb_retorno.Rows(0)("ifederal") = tb_consulta.Rows(0)("ifederal")
                    tb_retorno.Rows(0)("iestadual") = tb_consulta.Rows(0)("iestadual")
                End If
            End If
        Catch ex As Exception
            tb_retorno.Rows.Clear()
        Finally
            ' Abort in Finally releases the client whether the call succeeded or threw.
            If wsadm IsNot Nothing Then wsadm.Abort()
            fechar_aguardando()
        End Try
        Return tb_retorno

    End Function

    Private Sub txtChaveAcesso_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtChaveAcesso.KeyPress
        ' so_numeros_dev decides whether the keystroke is swallowed; Enter then runs the same
        ' validation as the button.
        e.Handled = so_numeros_dev(e, txtChaveAcesso, False)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            validar_chaveacesso()
        End If
    End Sub

    Private Sub cmdValidarChave_Click(sender As Object, e As EventArgs) Handles cmdValidarChave.Click
        validar_chaveacesso()
    End Sub
    ''' <summary>
    ''' Returns True when the key either loaded an invoice or led to manual entry; every False path
    ''' leaves the current field states unchanged.
    ''' </summary>
    Function validar_chaveacesso() As Boolean
        txtChaveAcesso.Text = tira_espacos(txtChaveAcesso.Text)
        If Len(txtChaveAcesso.Text) <> 44 Then
            mensagem("Atenção!", "Chave de Acesso deve conter 44 caracteres.")
            Return False
        End If
        If Not validachavenfe(txtChaveAcesso.Text) Then
            mensagem("Atenção!", "Chave de Acesso inválida.")
            Return False
        End If
        Dim wl_ret As Boolean = True
        Dim tbRetorno As New DataSet
        ' Cleared before the lookup so that an early return leaves no XML products or installments
        ' from a previous key.
        tbProdutosXML.Rows.Clear()
        tbDuplicatasXML.Rows.Clear()
        exibir_aguardando()
        ' Access type "D" calls the local service object directly; any other type goes through the
        ' remote SOAP client at wc_cnWeb.
        If wc_tipoacesso = "D" Then
            Try
                tbRetorno = WebServiceLocal.buscar_chaveacesso_repositorio(wn_wregcliente, txtChaveAcesso.Text)
            Catch ex As Exception
                wl_ret = False
            End Try
        Else
            Try
                Dim wsadm = New webLordaNor.ServiceNVSoapClient
                wsadm.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                tbRetorno = wsadm.buscar_chaveacesso_repositorio(wn_wregcliente, txtChaveAcesso.Text)
                wsadm.Close()
            Catch ex As Exception
                wl_ret = False
            End Try

        End If

        fechar_aguardando()
        If wl_ret = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        ' A DataSet without tables means the service answered but returned nothing to read.
        If tbRetorno.Tables.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False

        End If
        ' stRepositorio is reset only after a successful call, so a failed call keeps the previous
        ' values, and a key missing from the repository ends with chaveacessonfe empty.
        stRepositorio.chaveacessonfe = "" : stRepositorio.numeronf = 0
        stRepositorio.serienf = ""
        stRepositorio.valornf = 0
        stRepositorio.emissaonf = Today()
        stRepositorio.cnpj = ""
        stRepositorio.valoricms = 0
        stRepositorio.vdesc = 0
        If tbRetorno.Tables("repositorio").Rows.Count <> 0 Then
            With tbRetorno.Tables("repositorio").Rows(0)
                '10 resumo: informar chave de acesso que tenha o xml, senao ver com a RETAGUARDA
                If .Item("cod_status") = 10 Then
                    mensagem("Atenção!", "XML da Nota Fiscal não está disponível. Status = Resumo.")
                    'de volta a CHAVE DE ACESSO sem o resto
                    Return False
                Else
                    stRepositorio.chaveacessonfe = txtChaveAcesso.Text
                    stRepositorio.numeronf = .Item("numeronf")
                    stRepositorio.serienf = .Item("serienf")
                    stRepositorio.valornf = .Item("valornf")
                    stRepositorio.emissaonf = .Item("emissaonf")
                    stRepositorio.cnpj = .Item("cnpj")
                    stRepositorio.valoricms = .Item("valoricms")
                    stRepositorio.vdesc = .Item("vdesc")
                End If
            End With
        End If
        stRepositorio.codigo = 0
        If tbRetorno.Tables("cpnota").Rows.Count <> 0 Then
            stRepositorio.codigo = tbRetorno.Tables("cpnota").Rows(0).Item("codigo")
            stRepositorio.cod_pedido = tbRetorno.Tables("cpnota").Rows(0).Item("cod_pedido")
        End If
        ' Copy detaches the product and installment tables from the returned DataSet before they
        ' are kept at form level.
        tbProdutosXML = tbRetorno.Tables("prod").Copy
        tbDuplicatasXML = tbRetorno.Tables("dup").Copy
        'atribuir a NF os campos de acordo com xml 
        Dim i As Integer
        Dim WL_ENCONTRADO As Boolean = False
        ' A non-empty chaveacessonfe here means the repository had the XML; otherwise the user
        ' falls into manual entry.
        If stRepositorio.chaveacessonfe <> "" Then

            For i = 0 To frmReceber.dsReceber.Tables("cnpjfornecedor").Rows.Count - 1
                With frmReceber.dsReceber.Tables("cnpjfornecedor").Rows(i)
                    ' The XML CNPJ must match one registered for the supplier; its chave selects
                    ' the combo, and no match rejects the key.
                    If .Item("cnpj") = stRepositorio.cnpj Then
                        cmbFornecedor.EditValue = .Item("chave")
                        WL_ENCONTRADO = True
                        Exit For
                    End If
                End With
            Next
            If WL_ENCONTRADO = False Then
                mensagem("Atenção!", "O CNPJ " & stRepositorio.cnpj & " desta NFe não está cadastrado para o Fornecedor.")
                Return False
            End If
            ' The fields are filled from the XML but stay disabled, so the invoice cannot differ
            ' from the validated key.
            txtNota.Text = stRepositorio.numeronf
            txtSerie.Text = stRepositorio.serienf
            CalcEdit1.Value = stRepositorio.valornf
            DateEdit1.EditValue = stRepositorio.emissaonf
            wn_vicmsnota = stRepositorio.valoricms
            'desabilitar
            txtChaveAcesso.Enabled = False
            cmdValidarChave.Enabled = False
        Else
            'habilitar ocorrencia e volta para o primeiro campo
            txtNota.Enabled = True
            txtSerie.Enabled = True
            CalcEdit1.Enabled = True
            DateEdit1.Enabled = True
            cmbFornecedor.Enabled = True


            txtNota.Focus()
            txtChaveAcesso.Enabled = False
            cmdValidarChave.Enabled = False
            wn_vicmsnota = 0

        End If

        Return True
    End Function

    ''' <summary>
    ''' Gives up on the access key and switches to manual entry, just as when a key is not found in
    ''' the repository, but without checking the key.
    ''' </summary>
    Private Sub fraChaveAcesso_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraChaveAcesso.CustomButtonClick
        stRepositorio.chaveacessonfe = ""
        txtNota.Enabled = True
        txtSerie.Enabled = True
        CalcEdit1.Enabled = True
        DateEdit1.Enabled = True
        cmbFornecedor.Enabled = True


        txtNota.Focus()
        txtChaveAcesso.Enabled = False
        cmdValidarChave.Enabled = False
        wn_vicmsnota = 0


    End Sub
End Class
End Namespace
