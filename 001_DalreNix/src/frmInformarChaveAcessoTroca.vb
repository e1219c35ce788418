' Collects the SAT receipt access key for a product exchange and records the outcome in the shared
' stCupomSatTroca and stRepositorio structures. On load, the field and the no-receipt checkbox are
' restored from stCupomSatTroca.chaveacesso, where "SEMCUPOM" marks a customer without a receipt.
' Pressing Enter or the validate button runs validar_chaveacesso first. Only when a real key is
' given does it then run buscar_chave_repositorio_online, which looks the key up on the server and
' stores the repository and sale codes. A CPF search path and a cancel path set the same shared
' flags directly.
Imports DevExpress.XtraEditors
Namespace DalreNix
Public Class frmInformarChaveAcessoTroca

    Private Sub frmInformarChaveAcesso_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If stCupomSatTroca.chaveacesso = "" Then
            txtChaveAcesso.Text = ""
            chkSemCupom.Checked = False
        Else
            ' "SEMCUPOM" is the sentinel written by validar_chaveacesso when the no-receipt box
            ' was checked.
            If stCupomSatTroca.chaveacesso = "SEMCUPOM" Then
                txtChaveAcesso.Text = ""
                chkSemCupom.Checked = True
            Else
                txtChaveAcesso.Text = stCupomSatTroca.chaveacesso
                chkSemCupom.Checked = False
            End If
        End If
    End Sub

    Private Sub txtChaveAcessoTroca_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtChaveAcesso.KeyPress
        ' Handled comes from so_numeros_dev; the Enter check below runs whatever it returns.
        e.Handled = so_numeros_dev(e, txtChaveAcesso, False)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If validar_chaveacesso(txtChaveAcesso.Text) Then
                ' In no-receipt mode the online lookup is skipped, since validar_chaveacesso has
                ' already stored the sentinel and zeroed both codes.
                If Not chkSemCupom.Checked Then
                    If Not buscar_chave_repositorio_online(txtChaveAcesso.Text) Then Exit Sub
                End If

                ' Unlike cmdValidarChave_Click, this path also writes the key and the confirmation
                ' into stRepositorio.
                stRepositorio.informarchaveacessonfe = txtChaveAcesso.Text
                stRepositorio.informarconfirma = True
                ' Disposing closes the dialog; the caller reads the result from the shared
                ' structures.
                Me.Dispose()
            End If
        End If
    End Sub

    Private Sub cmdValidarChave_Click(sender As Object, e As EventArgs) Handles cmdValidarChave.Click
        If validar_chaveacesso(txtChaveAcesso.Text) Then
            If Not chkSemCupom.Checked Then
                If Not buscar_chave_repositorio_online(txtChaveAcesso.Text) Then Exit Sub
            End If
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The parameter is an Object reassigned after tira_espacos. Each rejection shows a message and
    ''' returns False. With no-receipt checked, the key must be blank and the sentinel is stored.
    ''' Otherwise the key must be exactly 44 characters and pass validachavenfe.
    ''' </summary>
    Public Function validar_chaveacesso(wc_chaveacesso As Object) As Boolean
        wc_chaveacesso = tira_espacos(wc_chaveacesso)

        If chkSemCupom.Checked Then
            If wc_chaveacesso <> "" Then
                mensagem("Atenção!", "Não informar a chave de acesso quando o cliente alega não possuir a mesma.")
                Return False
            End If

            stCupomSatTroca.chaveacesso = "SEMCUPOM"
            stCupomSatTroca.codigorepositorio = 0
            stCupomSatTroca.codigovenda = 0
            stCupomSatTroca.confirma = True
        Else

            ' A 43-character key stops here, before the validachavenfe check runs.
            If Len(wc_chaveacesso) <> 44 Then
                mensagem("Atenção!", "Chave de Acesso deve conter 44 caracteres.")
                Return False
            End If

            If Not validachavenfe(wc_chaveacesso) Then
                mensagem("Atenção!", "Chave de Acesso inválida.")
                Return False
            End If

            ' The cleaned value is written back so the lookup and the Enter path use the same
            ' text.
            txtChaveAcesso.Text = wc_chaveacesso
            stCupomSatTroca.chaveacesso = wc_chaveacesso
            stCupomSatTroca.confirma = True
        End If
        Return True
    End Function

    ''' <summary>
    ''' Describes a SELECT in six DataTables through the tabelas_SELECT_* helpers. It sends the
    ''' query to webserviceLocal when wc_tipoacesso is "D", otherwise to the SOAP service at
    ''' wc_cnWeb. Any exception closes the wait indicator, shows the message and returns False.
    ''' </summary>
    Public Function buscar_chave_repositorio_online(wc_chaveacesso As String) As Boolean
        Dim dtTabelas As New DataTable("tabelas")
        Dim dtCampos As New DataTable("campos")
        Dim dtJoin As New DataTable("join")
        Dim dtWhere As New DataTable("where")
        Dim dtOrder As New DataTable("order")
        Dim dtGroup As New DataTable("group")

        Call tabelas_SELECT_criar(dtTabelas, dtCampos, dtJoin, dtWhere, dtOrder, dtGroup)

        'Preenchendo dados do SELECT
        Call tabelas_SELECT_inserirtabela(dtTabelas, "repositoriosat", "repositoriosat", 0)

        Call tabelas_SELECT_inserircampos(dtCampos, "repositoriosat", "codigo")
        Call tabelas_SELECT_inserircampos(dtCampos, "repositoriosat", "cod_loja")
        Call tabelas_SELECT_inserircampos(dtCampos, "repositoriosat", "cod_venda")
        Call tabelas_SELECT_inserircampos(dtCampos, "repositoriosat", "dtemissao")

        ' Filters on sat_chaveacesso equal to the key; the date and zero arguments belong to other
        ' value types.
        Call tabelas_SELECT_inserirwhere(dtWhere, "repositoriosat", "sat_chaveacesso", "String", 0, Today, wc_chaveacesso, 0, False, "=")

        ' The parametros table has no filter; only its first row is read, for diascupomtroca.
        Call tabelas_SELECT_inserirtabela(dtTabelas, "parametros", "parametros", 0)
        Call tabelas_SELECT_inserircampos(dtCampos, "parametros", "diascupomtroca")

        Dim dsTabelas As New DataSet

        Dim wn_diascupomtroca As Integer = 30

        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsTabelas = webserviceLocal.select_tabelas_padrao(wn_wregcliente, dtTabelas, dtCampos, dtWhere, dtJoin, dtOrder, dtGroup)

            Else
                ' The client is closed on success, or aborted and rethrown so the outer Catch
                ' reports the error.
                Dim clientws As New webLordaNor.ServiceNVSoapClient
                Try
                    clientws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    dsTabelas = clientws.select_tabelas_padrao(wn_wregcliente, dtTabelas, dtCampos, dtWhere, dtJoin, dtOrder, dtGroup)
                    clientws.Close()
                Catch
                    clientws.Abort()
                    Throw
                End Try
            End If
            Call fechar_aguardando()
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Only the first matching row is used below.
            If dsTabelas.Tables("repositoriosat").Rows.Count = 0 Then
                mensagem("Atenção!", "Chave de Acesso não encontrada na Base de Cupons SAT emitidos pela loja.")
                Return False
            End If

            ' The store and deadline checks apply only when ClienteTroca is 4.
            If stLoja.ClienteTroca = 4 Then
                If dsTabelas.Tables("repositoriosat").Rows(0)("cod_loja") <> stLoja.codigo Then
                    mensagem("Atenção!", "Chave de Acesso não pertence a essa loja. Trocas devem ser feitas na loja onde o produto foi comprado.")
                    Return False
                End If

                wn_diascupomtroca = dsTabelas.Tables("parametros").Rows(0)("diascupomtroca")

                ' With diascupomtroca 30, a receipt issued 31 days ago is older than Today minus
                ' 30 and is refused.
                If dsTabelas.Tables("repositoriosat").Rows(0)("dtemissao") < Today.AddDays(wn_diascupomtroca * -1) Then
                    mensagem("Atenção!", "Cupom fora do prazo para trocas. Máximo " & wn_diascupomtroca & " dias.")
                    Return False
                End If
            End If

            ' On success the codes are stored; the key itself was already stored by
            ' validar_chaveacesso.
            stCupomSatTroca.codigorepositorio = dsTabelas.Tables("repositoriosat").Rows(0)("codigo")
            stCupomSatTroca.codigovenda = dsTabelas.Tables("repositoriosat").Rows(0)("cod_venda")

            Return True
        Catch ex As Exception
            Call fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Cancel clears only confirma; the other shared fields keep their values.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        stCupomSatTroca.confirma = False
        Me.Dispose()
    End Sub

    Private Sub chkSemCupom_CheckedChanged(sender As Object, e As EventArgs) Handles chkSemCupom.CheckedChanged
        ' Checking the box keeps the typed text, which validar_chaveacesso then refuses unless it
        ' is blank.
        If Not chkSemCupom.Checked Then txtChaveAcesso.Text = ""
    End Sub

    ''' <summary>
    ''' Resets every shared field, then opens frmBuscarCuponsCPF. If confirmabusca comes back True,
    ''' the exchange is confirmed without validating a key here.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        stRepositorio.informarchaveacessonfe = ""
        stRepositorio.informarconfirma = False
        stCupomSatTroca.codigorepositorio = 0
        stCupomSatTroca.codigovenda = 0
        stCupomSatTroca.chaveacesso = ""
        stCupomSatTroca.confirmabusca = False

        frmBuscarCuponsCPF.ShowDialog()

        If stCupomSatTroca.confirmabusca Then
            stCupomSatTroca.confirma = True
            stRepositorio.informarconfirma = True
            Me.Dispose()
        End If
    End Sub


End Class
End Namespace
