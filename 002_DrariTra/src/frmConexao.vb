' Edits the single stored connection record, whose type is either a direct SQL Server link or a
' web service. On load, the form fills its fields from the `conexao` table or from defaults. On
' save, it trims and validates the fields, test-connects using the chosen type, and only then
' inserts or updates the record through `cnLoja`. A successful save sets `wl_confirma` and closes
' the form, so the caller can tell a save from a cancel.
Imports System.Data.SqlClient

Public Class frmConexao
    Dim tbConexao As New DataTable
    ''' <summary>
    ''' ORed into the window class style, this flag disables the title-bar close button, leaving
    ''' Save and Exit as the ways to close.
    ''' </summary>
    Const CP_NOCLOSE_BUTTON = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    Private Sub frmConexao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Only row 0 of the result is read, so the table is treated as holding a single
            ' record.
            tbConexao = carrega_cadastro_padrao("conexao", "", "")

            ' With no stored record, the form opens on type 1 with default user `sa` and default
            ' port 1433.
            If tbConexao.Rows.Count = 0 Then
                radioTipo.EditValue = 1
                txtRegistro.Text = ""
                txtServidor.Text = ""
                txtUsuario.Text = "sa"
                txtSenha.Text = ""
                txtPorta.Text = "1433"
            Else
                Dim reg = tbConexao.Rows(0)
                radioTipo.EditValue = reg("tipo_conexao")
                txtRegistro.Text = reg("nome_banco")
                txtServidor.Text = reg("endereco_banco")
                txtUsuario.Text = reg("usuario_banco")
                ' The stored password is decrypted for display and encrypted again on save.
                txtSenha.Text = descriptografa(reg("senha_banco"), "")
                txtPorta.Text = reg("porta_banco")
            End If

        Catch ex As Exception
            erro_comum(Err.Description)
            ' A load failure closes the form at once, without setting `wl_confirma`.
            Dispose()
        End Try

    End Sub

    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        If Not consiste_campos() Then Exit Sub

        ' Index 0 runs the direct SQL test, and any other index runs the web service test. Nothing
        ' is written unless the test passes.
        If radioTipo.SelectedIndex = 0 Then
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

        Dim cm As New SqlCommand
        cm.Connection = cnLoja
        ' The choice between insert and update follows the row count seen at load. The update has
        ' no WHERE clause, so it applies to every row in `conexao`.
        If tbConexao.Rows.Count = 0 Then
            cm.CommandText = "insert into conexao (tipo_conexao,endereco_banco,porta_banco,nome_banco,usuario_banco,senha_banco) values (@ptipo_conexao,@pendereco_banco,@pporta_banco,@pnome_banco,@pusuario_banco,@psenha_banco)"
        Else
            cm.CommandText = "update conexao set " +
                "tipo_conexao=@ptipo_conexao," +
                "endereco_banco=@pendereco_banco," +
                "porta_banco=@pporta_banco," +
                "nome_banco=@pnome_banco," +
                "usuario_banco=@pusuario_banco," +
                "senha_banco=@psenha_banco"
        End If

        cm.Parameters.Add("ptipo_conexao", SqlDbType.Int)
        cm.Parameters.Add("pendereco_banco", SqlDbType.VarChar)
        cm.Parameters.Add("pporta_banco", SqlDbType.VarChar)
        cm.Parameters.Add("pnome_banco", SqlDbType.Int)
        cm.Parameters.Add("pusuario_banco", SqlDbType.VarChar)
        cm.Parameters.Add("psenha_banco", SqlDbType.VarChar)

        cm.Parameters("ptipo_conexao").Value = radioTipo.EditValue
        cm.Parameters("pendereco_banco").Value = txtServidor.Text
        cm.Parameters("pporta_banco").Value = txtPorta.Text
        cm.Parameters("pnome_banco").Value = CInt(txtRegistro.Text)
        cm.Parameters("pusuario_banco").Value = txtUsuario.Text
        ' A password is kept only for type 0. For other types an empty string is stored.
        cm.Parameters("psenha_banco").Value = IIf(radioTipo.EditValue = 0, criptografa(txtSenha.Text, ""), "")

        Try
            abrir_cnLoja()
            cm.ExecuteNonQuery()
            cnLoja.Close()
            ' `wl_confirma` is set only after the write succeeds. A failed write leaves the form
            ' open for another try.
            wl_confirma = True
            Dispose()
        Catch ex As Exception
            erro_comum_local(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Trims each field in place, so the connection test and the saved values both use the trimmed
    ''' text.
    ''' </summary>
    Function consiste_campos()

        txtRegistro.Text = Trim(txtRegistro.Text)
        txtServidor.Text = Trim(txtServidor.Text)
        txtUsuario.Text = Trim(txtUsuario.Text)
        txtSenha.Text = Trim(txtSenha.Text)
        txtPorta.Text = Trim(txtPorta.Text)

        If txtRegistro.Text = "" Then
            mensagem("Atenção!", "Informe o Número de Registro do Cliente.")
            txtRegistro.Focus()
            Return False
        End If

        If Not Valida_Modulo_11_Geral(txtRegistro.Text, 4, 3) Then
            mensagem("Atenção!", "Número de Registro do Cliente inválido.")
            txtRegistro.Focus()
            Return False
        End If


        ' Server, user and password are required only for type 0.
        If radioTipo.EditValue = 0 Then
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

    ''' <summary>
    ''' Builds the connection string from the fields. For example, registry 1234, server SRV and
    ''' port 1433 give catalog `DB1234` and data source `SRV,1433`.
    ''' </summary>
    Function testar_conexao_direta() As Boolean
        Dim wc_conexao = "User ID=" + txtUsuario.Text + ";" +
        "PWD=" + txtSenha.Text + ";" +
        "Initial Catalog=DB" + txtRegistro.Text + ";" +
        "Connect Timeout=10;" +
        "Data Source=" + txtServidor.Text

        ' The port is appended right after the server name, which works because Data Source is the
        ' last key in the string.
        If txtPorta.Text <> "" Then
            wc_conexao = wc_conexao & "," & txtPorta.Text
        End If

        Dim cn As New SqlConnection
        cn.ConnectionString = wc_conexao

        Try
            exibir_aguardando()
            cn.Open()
            cn.Close()
            fechar_aguardando()
            ' `wc_cnDireta` is updated only when the open succeeds, so a failed test leaves the
            ' previous string in place.
            wc_cnDireta = wc_conexao
            Return True

        Catch ex As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            fechar_aguardando()
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Returns False unless the service call completes and reports True.
    ''' </summary>
    Function testar_conexao_web() As Boolean

        testar_conexao_web = False

        Dim webADM As New webAdmLordaNor.AdmServiceNVSoapClient

        Dim vn_registro As Integer

        Try
            vn_registro = CInt(txtRegistro.Text)
            exibir_aguardando()
            webADM.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebVelmerex)
            ' The registry number is sent with the fixed offset 1357924 added.
            testar_conexao_web = webADM.testar_conexao_cliente(vn_registro + 1357924)
            webADM.Close()
            fechar_aguardando()
        Catch ex As Exception
            ' On failure the client is aborted instead of closed, and the wait indicator is still
            ' dismissed.
            webADM.Abort()
            fechar_aguardando()
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Closes without saving, leaving `wl_confirma` untouched.
    ''' </summary>
    Private Sub cmdSair_Click(sender As Object, e As EventArgs) Handles cmdSair.Click
        Dispose()
    End Sub

End Class
