''' <summary>
''' Manages the licence slots of a store's workstations, which are kept in a local SQL Server
''' database. On load it reads parametros.xml to build the connection string for cnLoja and then
''' loads the back-office connection settings and the local tables. When controle has no rows it
''' offers to initialise the store, and when users exist it asks for a login. The grid over
''' tbEstacao lets the user give a slot to a machine, release it, or mark one machine as
''' communicator, and after each successful change tbEstacao is reloaded and rebound. Modal dialogs
''' report success through the shared wl_confirma flag, which each caller resets to False
''' beforehand.
''' </summary>
Public Class frmLicencas
    ''' <summary>
    ''' Each of these tables is replaced by a new instance on every reload, so anything bound to
    ''' them must be pointed at the new object afterwards.
    ''' </summary>
    Public tbEstacao As New DataTable
    Public tbControle As New DataTable
    Public tbLicencaTipo As New DataTable
    Public tbParametros As New DataTable
    Public tbUsuario As New DataTable
    Public tbConexao As New DataTable

    ''' <summary>
    ''' The skin assembly is registered and skinning enabled before InitializeComponent, so the
    ''' controls are created with the skin already available.
    ''' </summary>
    Public Sub New()

        ' Load the default 'BonusSkins' skin.
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.BonusSkins).Assembly)
        ' Add the form skinning capability.
        InitSkins()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub
    Public Sub InitSkins()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("WXI")
    End Sub
    ''' <summary>
    ''' Steps run in order and each depends on the last: the connection settings, then the local
    ''' tables, then store initialisation, then login. The form is disposed as soon as one of them
    ''' fails or is cancelled.
    ''' </summary>
    Private Sub frmLicencas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        VariaveisPublicas.wc_versao = "5.10"
        Dim wl_retorno As Boolean

        wl_retorno = True

        If verificacao_entrada() = False Then
            wl_retorno = False
            ' Disposal here does not return, but wl_retorno is False, so every later step is
            ' skipped and the final Else disposes again.
            Me.Dispose()
        End If

        If wl_retorno Then
            If carrega_tabelas_locais() = False Then
                wl_retorno = False
            Else
                ' The bindings are set here because carrega_tabelas_locais replaced the tables
                ' with new instances that the designer bindings do not reference.
                EstacaotbBindingSource.DataSource = tbEstacao
                LicencatipoBindingSource.DataSource = tbLicencaTipo
                ' The labels show the first controle row; when it is empty they stay blank until
                ' inicializar_loja fills them.
                If tbControle.Rows.Count <> 0 Then
                    lblCodigoCliente.Text = tbControle.Rows(0)("codigocliente")
                    lblCodigoLoja.Text = tbControle.Rows(0)("codigoloja")
                    lblnlicenca.Text = tbControle.Rows(0)("nlicenca")
                End If
            End If
        End If

        If wl_retorno Then
            If tbControle.Rows.Count = 0 Then
                If inicializar_loja() = False Then
                    wl_retorno = False
                End If
            End If
        End If

        If wl_retorno Then
            ' Login is asked only when the usuario table has rows, and a cancelled login closes
            ' the form.
            If tbUsuario.Rows.Count <> 0 Then
                If efetuar_login_logout() = False Then
                    Me.Dispose()
                End If
            End If
        Else
            Me.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Builds the connection string for cnLoja from the first row of parametros.xml, then reads the
    ''' conexao table over that connection. When conexao is empty it opens frmConexao so the user
    ''' can supply it, and it returns False on a missing file, missing fields, load errors or a
    ''' cancelled dialog.
    ''' </summary>
    Public Function verificacao_entrada() As Boolean
        Dim ws_servidor_banco_local As String
        Dim ws_cnBancoLocal As String
        Dim ws_instancia As String
        Dim ws_usuario_banco_local As String
        Dim ws_senha_banco_local As String
        Dim ws_porta_banco_local As String

        Dim fil = New System.IO.FileInfo(CurDir() + "\parametros.xml")

        If fil.Exists = False Then
            erro_comum("Arquivo de configuração de conexão (parametros.xml) não encontrado.")
            Return False
        End If

        ' Only Rows(0) is used, so a file without a parametros row makes the following With throw.
        DsLocal.parametros.ReadXml(CurDir() + "\parametros.xml")

        With DsLocal.parametros.Rows(0)
            If Trim(.Item("banco_local")) = "" Then
                erro_comum("Nome do Banco de Dados Local não foi informado nas configurações.")
                Return False
            End If
        End With

        With DsLocal.parametros.Rows(0)
            ws_servidor_banco_local = Trim(.Item("banco_local"))
            ws_instancia = Trim(.Item("instancia"))
            ws_usuario_banco_local = Trim(.Item("usuario_banco"))
            ' The password is passed through Senhas.descriptografa and is not trimmed like the
            ' other fields.
            ws_senha_banco_local = Senhas.descriptografa(DsLocal.parametros.Rows(0)("senha_banco"), "")
            ws_porta_banco_local = Trim(.Item("porta_banco"))
            ' With server srv, port 1433 and no instance the source is srv,1433; with instance
            ' inst it becomes srv\inst,1433.
            If ws_instancia = "" Then
                ws_cnBancoLocal = "User ID=" + ws_usuario_banco_local + ";PWD=" + ws_senha_banco_local + ";Initial Catalog=" + "dalrenix" + ";Connect Timeout=10;Data Source=" +
               ws_servidor_banco_local + "," + ws_porta_banco_local
            Else
                ws_cnBancoLocal = "User ID=" + ws_usuario_banco_local + ";PWD=" + ws_senha_banco_local + ";Initial Catalog=" + "dalrenix" + ";Connect Timeout=10;Data Source=" +
                                  ws_servidor_banco_local + "\" + ws_instancia + "," + ws_porta_banco_local
            End If
        End With
        cnLoja.ConnectionString = ws_cnBancoLocal

        Try
            ' The old table is cleared before its reference is replaced by the freshly loaded one.
            tbConexao.Rows.Clear()
            tbConexao = TableAdapters.carrega_cadastro_padrao("conexao", "", "")
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try

        ' The web service address depends only on wc_ipDataCenter, not on the conexao settings.
        wc_cnWebVelmerex = "http://" + wc_ipDataCenter + "/AdmLordaNor/AdmServiceNV.asmx"

        If tbConexao.Rows.Count = 0 Then
            wl_confirma = False
            ' frmConexao is expected to save a conexao row and set wl_confirma to True; the table
            ' is then read again.
            frmConexao.ShowDialog()
            If wl_confirma = False Then
                Return False
            End If
            Try
                tbConexao.Rows.Clear()
                tbConexao = TableAdapters.carrega_cadastro_padrao("conexao", "", "")
            Catch ex As Exception
                erro_comum(Err.Description)
                Return False
            End Try
        End If

        With tbConexao.Rows(0)
            ' Server, database, user and password are required only when tipo_conexao is 0. Any
            ' other value skips these checks.
            If .Item("tipo_conexao") = 0 Then
                If Trim(.Item("endereco_banco")) = "" Then
                    erro_comum("Nome do Servidor de Banco de Dados da Retaguarda não foi informado nas configurações.")
                    Return False
                End If
                If Trim(.Item("nome_banco")) = "" Then
                    erro_comum("Nome do Banco de Dados da Retaguarda não foi informado nas configurações.")
                    Return False
                End If
                If Trim(.Item("usuario_banco")) = "" Then
                    erro_comum("Nome do Usuário do Banco de Dados da Retaguarda não foi informado nas configurações.")
                    Return False
                End If
                If Trim(.Item("senha_banco")) = "" Then
                    erro_comum("Senha do Banco de Dados da Retaguarda não foi informado nas configurações.")
                    Return False
                End If
            End If
        End With

        With tbConexao.Rows(0)
            ' A tipo_conexao of 0 gives access mode D and builds a direct connection string; any
            ' other value gives W.
            wc_tipoacesso = IIf(.Item("tipo_conexao") = 0, "D", "W")
            If .Item("tipo_conexao") = 0 Then
                ' The processed password is written back into the tbConexao row itself, so later
                ' readers of that row see the output, not the stored text.
                .Item("senha_banco") = Senhas.descriptografa(.Item("senha_banco"), "")
                ' The catalog name is DB plus nome_banco, so nome_banco 123 gives DB123. The port
                ' is appended after a comma only when it is filled in.
                wc_cnDireta = "User ID=" & .Item("usuario_banco") & ";PWD=" & .Item("senha_banco") & ";Initial Catalog=" & "DB" &
                                .Item("nome_banco") & ";Connect Timeout=10;Data Source=" & .Item("endereco_banco")
                If Trim(.Item("porta_banco")) <> "" Then
                    wc_cnDireta = wc_cnDireta + "," & .Item("porta_banco")
                End If
            End If
            wn_registrocliente = .Item("nome_banco")
        End With

        Return True

    End Function
    ''' <summary>
    ''' Reloads the five local tables. Any exception, or tb_Vazia returning True for any of them,
    ''' fails the whole load with one common message.
    ''' </summary>
    Public Function carrega_tabelas_locais() As Boolean

        tbEstacao.Rows.Clear()
        tbControle.Rows.Clear()
        tbLicencaTipo.Rows.Clear()
        tbParametros.Rows.Clear()
        tbUsuario.Rows.Clear()

        Try

            tbEstacao = TableAdapters.carrega_cadastro_padrao("estacao", "tipo", "nlicenca")
            tbControle = TableAdapters.carrega_cadastro_padrao("controle", "", "")
            tbLicencaTipo = TableAdapters.carrega_cadastro_padrao("licenca_tipo", "", "")
            tbParametros = TableAdapters.carrega_cadastro_padrao("parametros", "", "")
            tbUsuario = TableAdapters.carrega_cadastro_padrao("usuario", "", "")

            ' Or rather than OrElse evaluates tb_Vazia on all five tables even after one has
            ' already matched.
            If (tb_Vazia(tbEstacao) Or tb_Vazia(tbControle) Or tb_Vazia(tbLicencaTipo) Or tb_Vazia(tbParametros) Or tb_Vazia(tbUsuario)) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

        Catch ex As Exception
            erro_comum("Não foi possível carregar tabelas locais.")
            Return False
        End Try

        Return True

    End Function
    ''' <summary>
    ''' The result is whatever frmTecladoVirtual leaves in stUsuario.confirma, which is reset to
    ''' False first so that closing the dialog counts as a failure.
    ''' </summary>
    Public Function efetuar_login_logout() As Boolean
        stUsuario.confirma = False
        stUsuario.cod_tipo_maximo = 40
        frmTecladoVirtual.ShowDialog()
        Return stUsuario.confirma
    End Function
    ''' <summary>
    ''' Returns False if the user declines or frmInicializaLoja does not confirm. Otherwise it
    ''' reloads controle and refreshes the header labels.
    ''' </summary>
    Public Function inicializar_loja() As Boolean
        If confirma("Inicialização", "Loja não inicializada. Deseja fazer a inicialização da loja ?") Then
            wl_confirma = False
            frmInicializaLoja.ShowDialog()
            If wl_confirma = False Then
                Return False
            End If
        Else
            Return False
        End If

        tbControle.Rows.Clear()
        tbControle = TableAdapters.carrega_cadastro_padrao("controle", "", "")
        If tbControle.Rows.Count <> 0 Then
            lblCodigoCliente.Text = tbControle.Rows(0)("codigocliente")
            lblCodigoLoja.Text = tbControle.Rows(0)("codigoloja")
            lblnlicenca.Text = tbControle.Rows(0)("nlicenca")
        End If


        Return True

    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        wl_confirma = False
        ' frmInicializarEstacao reads wc_operacao to choose its mode; the release button's sibling
        ' uses A for an existing slot.
        wc_operacao = "I"
        frmInicializarEstacao.ShowDialog()
        If wl_confirma Then
            tbEstacao.Rows.Clear()
            tbEstacao = TableAdapters.carrega_cadastro_padrao("estacao", "tipo", "nlicenca")
            EstacaotbBindingSource.DataSource = tbEstacao
        End If

    End Sub

    ''' <summary>
    ''' Releases the selected slot by clearing its estacao and maquina and turning its communicator
    ''' flag off. The row is matched by chave inside a transaction on cnLoja.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim wr_licenca As DataRow
        Dim cm_licenca As New SqlClient.SqlCommand
        Dim tr_licenca As SqlClient.SqlTransaction

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' The index returned by wn_linhadev is used directly into tbEstacao, so the grid rows must
        ' match the table's row order.
        wr_licenca = tbEstacao.Rows(wn_linhadev(GridView1))

        If confirma("Liberar", "Confirma liberação do uso da licença nº " & wr_licenca("nlicenca") & " ?") Then
            cm_licenca.Connection = cnLoja
            cm_licenca.CommandText = "update estacao set estacao='',maquina='',comunicador='N' where chave=@pchave"
            cm_licenca.Parameters.Add("pchave", SqlDbType.Int)
            cm_licenca.Parameters("pchave").Value = wr_licenca("chave")
            Try
                ' When the connection cannot be opened, no transaction is started and nothing
                ' changes.
                abrir_cnLoja()
            Catch ex As Exception
                erro_comum_local(Err.Description)
                Exit Sub
            End Try
            tr_licenca = cnLoja.BeginTransaction
            cm_licenca.Transaction = tr_licenca
            Try
                cm_licenca.ExecuteNonQuery()
                tr_licenca.Commit()
                cnLoja.Close()
                tbEstacao.Rows.Clear()
                tbEstacao = TableAdapters.carrega_cadastro_padrao("estacao", "tipo", "nlicenca")
                EstacaotbBindingSource.DataSource = tbEstacao
            Catch ex As Exception
                ' A failed update is rolled back, so the slot keeps its previous machine and
                ' tbEstacao is not reloaded.
                tr_licenca.Rollback()
                erro_comum_local(Err.Description)
            End Try
        End If

        wr_licenca = Nothing

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' Only a slot whose estacao is empty can be given to a machine. Occupied slots must be
        ' released first.
        If tbEstacao.Rows(wn_linhadev(GridView1))("estacao") <> "" Then
            mensagem("Atenção!", "Apenas licenças liberadas podem ser utilizadas.")
            Exit Sub
        End If

        wl_confirma = False
        wc_operacao = "A"
        frmInicializarEstacao.ShowDialog()
        If wl_confirma Then
            tbEstacao.Rows.Clear()
            tbEstacao = TableAdapters.carrega_cadastro_padrao("estacao", "tipo", "nlicenca")
            EstacaotbBindingSource.DataSource = tbEstacao
        End If

    End Sub

    ''' <summary>
    ''' Makes the selected machine the single communicator. The selected slot must have a machine
    ''' and must not already be the communicator.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wr_licenca As DataRow
        Dim cm_definirComunicador As New SqlClient.SqlCommand
        Dim cm_retirarComunicador As New SqlClient.SqlCommand
        Dim tr_definirComunicador As SqlClient.SqlTransaction

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        wr_licenca = tbEstacao.Rows(wn_linhadev(GridView1))

        If wr_licenca("comunicador") = "S" Then
            mensagem("Comunicador", "Este computador já esta definido como COMUNICADOR.")
            Exit Sub
        End If

        If wr_licenca("estacao") = "" Then
            mensagem("Comunicador", "Está licença ainda não tem computador definido.")
            Exit Sub
        End If

        If confirma("Definir", "Pode definir o comoutador " & wr_licenca("maquina") & " como COMUNICADOR ?") = False Then
            Exit Sub
        End If

        cm_retirarComunicador.Connection = cnLoja
        ' This statement has no WHERE clause and sets comunicador to N on every estacao row. The
        ' next statement then sets S on the chosen row alone.
        cm_retirarComunicador.CommandText = "update estacao set comunicador='N'"
        cm_retirarComunicador.Parameters.Add("pchave", SqlDbType.Int)
        cm_retirarComunicador.Parameters("pchave").Value = wr_licenca("chave")

        cm_definirComunicador.Connection = cnLoja
        cm_definirComunicador.CommandText = "update estacao set comunicador='S' where chave=@pchave"
        cm_definirComunicador.Parameters.Add("pchave", SqlDbType.Int)
        cm_definirComunicador.Parameters("pchave").Value = wr_licenca("chave")
        Try
            abrir_cnLoja()
        Catch ex As Exception
            erro_comum_local(Err.Description)
            Exit Sub
        End Try
        ' Both updates share one transaction, so after a commit exactly the chosen row carries S.
        ' A rollback leaves the previous communicator in place.
        tr_definirComunicador = cnLoja.BeginTransaction
        cm_retirarComunicador.Transaction = tr_definirComunicador
        cm_definirComunicador.Transaction = tr_definirComunicador
        Try
            cm_retirarComunicador.ExecuteNonQuery()
            cm_definirComunicador.ExecuteNonQuery()
            tr_definirComunicador.Commit()
            cnLoja.Close()
            tbEstacao.Rows.Clear()
            tbEstacao = TableAdapters.carrega_cadastro_padrao("estacao", "tipo", "nlicenca")
            EstacaotbBindingSource.DataSource = tbEstacao
        Catch ex As Exception
            tr_definirComunicador.Rollback()
            erro_comum_local(Err.Description)
        End Try


        wr_licenca = Nothing

    End Sub

    ''' <summary>
    ''' Only tbConexao is reloaded here; wc_cnDireta, wc_tipoacesso and wn_registrocliente keep the
    ''' values that verificacao_entrada built at load.
    ''' </summary>
    Private Sub cmdConfigurarConexao_Click(sender As Object, e As EventArgs) Handles cmdConfigurarConexao.Click

        wl_confirma = False
        frmConexao.ShowDialog()
        If wl_confirma Then
            Try
                tbConexao.Rows.Clear()
                tbConexao = TableAdapters.carrega_cadastro_padrao("conexao", "", "")
            Catch ex As Exception
                erro_comum(Err.Description)
            End Try
        End If

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Dispose()
    End Sub

End Class
