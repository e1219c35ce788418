' Lets the user set up how the application reaches its database: either a direct SQL Server
' connection or a web service. On load the form reads the stored settings into tbConexao and fills
' the fields, and it disposes itself if that read fails. Saving first validates the fields, then
' tests the chosen connection type, then tests the administration web service. Only after all of
' these pass does it insert or update the conexao row through cnLoja. On success it writes the
' registration number, access type and a confirmation flag into shared globals and closes, while
' the test methods store the working connection string or URL in globals of their own.
Imports System.ComponentModel
Imports System.Data.SqlClient

Namespace DalreNix
Public Class frmConexao

    Dim tbConexao As New DataTable

    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' ORs the CP_NOCLOSE_BUTTON class style into the window parameters, which disables the
    ''' title-bar close button, so the form can only be left through its own buttons.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmConexao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the stored settings cannot be read, the form is disposed before any field is filled.
        If Not carrega_tabelas_locais() Then
            Dispose()
            Exit Sub
        End If
        iniciar_campos()
    End Sub

    Function carrega_tabelas_locais() As Boolean
        tbConexao.Rows.Clear()

        Try
            exibir_aguardando()

            ' The table is replaced by the loaded one, so the Clear above only matters if the load
            ' throws.
            tbConexao = carrega_cadastro_padrao("conexao", "chave", "")

            fechar_aguardando()

            If tb_Vazia(tbConexao) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            Return True
        Catch ex As Exception
            ' The wait indicator is closed on the error path too, so it does not stay on screen.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Function iniciar_campos() As Boolean
        If tbConexao.Rows.Count = 0 Then
            optTipoConexao.EditValue = 1
            txtRegistro.Text = ""
            txtServidor.Text = ""
            txtUsuario.Text = ""
            txtSenha.Text = ""
            txtPorta.Text = ""
        Else
            ' Only the first row is used, and the stored password is decrypted before it is shown.
            With tbConexao.Rows(0)
                optTipoConexao.EditValue = .Item("tipo_conexao")
                txtRegistro.Text = .Item("nome_banco")
                txtServidor.Text = .Item("endereco_banco")
                txtUsuario.Text = .Item("usuario_banco")
                txtSenha.Text = descriptografa(.Item("senha_banco"), "")
                txtPorta.Text = .Item("porta_banco")
            End With
        End If

        ' EditValue 1 hides the direct-connection frame; any other value shows it. The same rule
        ' is applied when the option changes.
        If optTipoConexao.EditValue = 1 Then
            fraDireta.Visible = False
        Else
            fraDireta.Visible = True
        End If

        Return True
    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If Not consiste_campos() Then
            Exit Sub
        End If

        ' SelectedIndex 0 runs the direct SQL test and any other index runs the web test; on
        ' success each test also stores its connection string or URL in a global.
        If optTipoConexao.SelectedIndex = 0 Then
            If Not testar_conexao_direta() Then
                mensagem("Atenção!", "Os dados informados são inválidos para conexão.")
                Exit Sub
            End If
        Else
            If Not testar_conexao_web() Then
                mensagem("Atenção!", "Os dados informados são inválidos para conexão.")
                Exit Sub
            End If
        End If

        ' The Velmerex service must answer for both connection types before anything is saved.
        If Not testar_conexao_velmerex() Then
            mensagem("Atenção!", "Os dados informados para conexão com Velmerex são inválidos.")
            Exit Sub
        End If

        ' The password is encrypted only for storage; the text box keeps the plain value.
        Dim sSenha As String
        sSenha = criptografa(txtSenha.Text, "")
        Dim cn As New SqlCommand

        cn.Connection = cnLoja

        ' Inserts when the load returned no row and updates otherwise.
        If tbConexao.Rows.Count = 0 Then
            cn.CommandText = "insert into conexao (tipo_conexao,endereco_banco,porta_banco,nome_banco,usuario_banco,senha_banco) values (@ptipo_conexao,@pendereco_banco,@pporta_banco,@pnome_banco,@pusuario_banco,@psenha_banco)"
        Else
            cn.CommandText = "update conexao set tipo_conexao=@ptipo_conexao,endereco_banco=@pendereco_banco,porta_banco=@pporta_banco,nome_banco=@pnome_banco,usuario_banco=@pusuario_banco,senha_banco=@psenha_banco"
        End If

        cn.Parameters.Add("ptipo_conexao", SqlDbType.Int)
        cn.Parameters.Add("pendereco_banco", SqlDbType.VarChar)
        cn.Parameters.Add("pporta_banco", SqlDbType.VarChar)
        cn.Parameters.Add("pnome_banco", SqlDbType.Int)
        cn.Parameters.Add("pusuario_banco", SqlDbType.VarChar)
        cn.Parameters.Add("psenha_banco", SqlDbType.VarChar)

        cn.Parameters("ptipo_conexao").Value = optTipoConexao.EditValue
        cn.Parameters("pendereco_banco").Value = txtServidor.Text
        cn.Parameters("pporta_banco").Value = txtPorta.Text
        ' The registration number is converted with CInt because nome_banco is sent as an integer
        ' parameter.
        cn.Parameters("pnome_banco").Value = CInt(txtRegistro.Text)
        cn.Parameters("pusuario_banco").Value = txtUsuario.Text
        cn.Parameters("psenha_banco").Value = sSenha

        Try
            abrir_cnSQL(cnLoja)
            cn.ExecuteNonQuery()
            fechar_cn(cnLoja)

            ' These globals are set only after the write succeeded. wc_tipoacesso is "D" for index
            ' 0 and "W" otherwise, and wl_confirma tells the caller that the settings were saved.
            wn_registrocliente = CInt(txtRegistro.Text)
            wc_tipoacesso = IIf(optTipoConexao.SelectedIndex = 0, "D", "W")
            wl_confirma = True
            Dispose()
            Exit Sub
        Catch ex As Exception
            If cnLoja.State = ConnectionState.Open Then fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try
    End Sub

    Function consiste_campos()
        ' The trimmed values are written back to the fields, so the later tests and the saved row
        ' all use the trimmed text.
        txtRegistro.Text = Trim(txtRegistro.Text)
        txtServidor.Text = Trim(txtServidor.Text)
        txtUsuario.Text = Trim(txtUsuario.Text)
        txtSenha.Text = Trim(txtSenha.Text)
        txtPorta.Text = Trim(txtPorta.Text)

        If txtRegistro.Text = "" Then
            mensagem("Atenção!", "Informe o Número de Registro do Cliente.")
            txtRegistro.Focus()
            Return False
        Else
            ' The registration number must pass the modulo-11 check before any connection is
            ' attempted.
            If Not Valida_Modulo_11_Geral(txtRegistro.Text, 4, 3) Then
                mensagem("Atenção!", "Número de Registro do Cliente inválido.")
                txtRegistro.Focus()
                Return False
            End If
        End If

        ' Server, user and password are required only for a direct connection, and the port is
        ' always optional.
        If optTipoConexao.SelectedIndex = 0 Then
            If txtServidor.Text = "" Then
                mensagem("Atenção!", "Informe o Nome do Servidor.")
                txtServidor.Focus()
                Return False
            End If
            If txtUsuario.Text = "" Then
                mensagem("Atenção!", "Informe o Usuário do Banco.")
                txtUsuario.Focus()
                Return False
            End If
            If txtSenha.Text = "" Then
                mensagem("Atenção!", "Informe a Senha do Banco.")
                txtSenha.Focus()
                Return False
            End If
        End If

        Return True
    End Function

    Function testar_conexao_direta() As Boolean
        Dim sconnectionEstado As String
        ' A port is appended after a comma in Data Source, following SQL Server's server,port
        ' form. The database name is "DB" plus the registration number, so registration 12345
        ' gives Initial Catalog=DB12345. Connect Timeout limits the attempt to 10 seconds.
        If txtPorta.Text <> "" Then
            sconnectionEstado = "User ID=" & txtUsuario.Text & ";PWD=" & txtSenha.Text & ";Initial Catalog=DB" & txtRegistro.Text & ";Connect Timeout=10;Data Source=" & txtServidor.Text & "," & txtPorta.Text
        Else
            sconnectionEstado = "User ID=" & txtUsuario.Text & ";PWD=" & txtSenha.Text & ";Initial Catalog=DB" & txtRegistro.Text & ";Connect Timeout=10;Data Source=" & txtServidor.Text
        End If
        Dim cn As New SqlConnection
        cn.ConnectionString = sconnectionEstado

        Try
            exibir_aguardando()
            cn.Open()
            cn.Close()
            fechar_aguardando()

            ' The connection string is kept only after the open succeeded.
            wc_cnDireta = sconnectionEstado
            Return True
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            fechar_aguardando()
            Return False
        End Try
    End Function

    Function testar_conexao_web() As Boolean
        Dim endereco As String
        Dim vl_retorno As Boolean = False

        Dim vl_cn As New webLordaNor.ServiceNVSoapClient
        Try
            Dim vnRegistro As Integer = CInt(txtRegistro.Text)

            ' The endpoint is rebuilt from the protocol, host and path globals, overriding
            ' whatever address the client was configured with.
            endereco = wc_protocolo & "://" & wc_ipDataCenter & wc_caminhonomewebservice
            vl_cn.Endpoint.Address = New System.ServiceModel.EndpointAddress(endereco)

            exibir_aguardando()
            ' The service receives the registration number plus 1357924, so registration 100 is
            ' sent as 1358024, and its boolean answer becomes the result.
            vl_retorno = vl_cn.testar_conexao(vnRegistro + 1357924)
            fechar_aguardando()
            vl_cn.Close()

            ' The URL is stored whenever the call completes, even if the service answered False.
            wc_cnWeb = wc_protocolo & "://" & wc_ipDataCenter & wc_caminhonomewebservice

        Catch ex As Exception
            ' Abort tears the channel down without the graceful shutdown that Close attempts.
            vl_cn.Abort()
            fechar_aguardando()
            Return False
        End Try

        Return vl_retorno
    End Function

    Function testar_conexao_velmerex() As Boolean
        Dim endereco As String
        Dim vl_retorno As Boolean = False

        Dim vl_cn As New webAdmLordaNor.AdmServiceNVSoapClient
        Try

            ' Uses the same protocol and host as the main service but with a fixed path.
            endereco = wc_protocolo & "://" & wc_ipDataCenter & "/AdmLordaNor/AdmServiceNV.asmx"
            vl_cn.Endpoint.Address = New System.ServiceModel.EndpointAddress(endereco)

            exibir_aguardando()
            vl_retorno = vl_cn.testar_conexao()
            fechar_aguardando()
            vl_cn.Close()

        Catch ex As Exception
            vl_cn.Abort()
            fechar_aguardando()
            Return False
        End Try

        Return vl_retorno
    End Function

    Private Sub optTipoConexao_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTipoConexao.SelectedIndexChanged
        ' Keeps the direct-connection frame in step with the option using the same EditValue rule
        ' as iniciar_campos.
        If optTipoConexao.EditValue = 1 Then
            fraDireta.Visible = False
        Else
            fraDireta.Visible = True
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Cancelling disposes the form without setting wl_confirma or any connection global.
        Dispose()
    End Sub
End Class
End Namespace
