' Changes a password, either the logged-in user's own forced first change or that of the user
' selected in frmUsuarios' grid. Load puts the target code into wn_codigo. cmdConfirma then checks
' the typed fields and encrypts the new password. It sends the result to the remote back office
' and, only if that succeeds, writes it to the local usuario table and the grid's row. The shared
' stUsuario record supplies the current password and is updated afterwards.
Imports System.Data.SqlClient
Namespace DalreNix
Public Class frmSenha
    ''' <summary>
    ''' Code of the user whose password changes. It is an input to the encryption, a web service
    ''' argument and the key of the local update.
    ''' </summary>
    Private wn_codigo As Integer
    Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' Adding the no-close class style leaves the form's close button unavailable, so the form is
    ''' left only through its own buttons, which dispose it.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    Private Sub frmSenha_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GroupControl1.Text = "Senha de " + stUsuario.descricao
        ' On a forced first change the target is the logged-in user; otherwise it is the selected
        ' row of frmUsuarios' grid, so that form needs a selected row.
        If stUsuario.trocainicial Then
            GroupControl2.Text = "Nova Senha " + stUsuario.descricao
            GroupControl3.Text = "Confirmar Senha " + stUsuario.descricao
            wn_codigo = stUsuario.codigo
        Else
            Dim st_tabela As DataRow
            st_tabela = frmUsuarios.tbUsuario.Rows(wn_linhadev(frmUsuarios.GridView1))
            GroupControl2.Text = "Nova Senha " & st_tabela("descricao")
            GroupControl3.Text = "Confirmar Senha " & st_tabela("descricao")
            wn_codigo = st_tabela("codigo")
            st_tabela = Nothing
        End If
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim sa As New SqlCommand
        Dim wc_senha As String
        Dim wb_senha, wb_result As Boolean

        ' Trimming writes back into the boxes, so what is validated, encrypted and stored has no
        ' surrounding spaces.
        txtSenha.Text = Trim(txtSenha.Text)
        txtNova.Text = Trim(txtNova.Text)
        txtConfirma.Text = Trim(txtConfirma.Text)

        If txtSenha.Text = "" Then
            mensagem("Atenção!", "Informe a " + GroupControl1.Text + ".")
            txtSenha.Focus()
            Return
        End If

        If txtNova.Text = "" Then
            mensagem("Atenção!", "Informe a " + GroupControl2.Text + ".")
            txtNova.Focus()
            Return
        End If

        If txtConfirma.Text = "" Then
            mensagem("Atenção!", GroupControl3.Text + ".")
            txtConfirma.Focus()
            Return
        End If

        ' The current password checked is the logged-in user's plain text, even when the target is
        ' another user's row.
        If txtSenha.Text <> stUsuario.senha Then
            mensagem("Atenção!", GroupControl1.Text + " inválida.")
            txtSenha.Focus()
            Return
        End If

        If Len(txtNova.Text) < 6 Then
            mensagem("Atenção!", GroupControl2.Text + " deve tem pelo menos 6 números.")
            txtNova.Focus()
            Return
        End If

        If txtNova.Text <> txtConfirma.Text Then
            mensagem("Atenção!", "Confirmação de senha inválida.")
            Exit Sub
        End If

        ' Only prefixes are tested: "1234567" is rejected because its first six characters are
        ' "123456", and "1112" because it starts with "111", while "135790" passes both lists.
        wb_senha = True
        Select Case Mid(txtNova.Text, 1, 6)
            Case "001122", "112233", "223344", "334455", "445566", "556677", "667788", "778899", "889900", "123456", "234567", "345678", "456789", "567890"
                wb_senha = False
        End Select

        Select Case Mid(txtNova.Text, 1, 3)
            Case "111", "222", "333", "444", "555", "666", "777", "888", "999", "000"
                wb_senha = False
        End Select

        If Not wb_senha Then
            mensagem("Atenção!", "Senha não permitida. Não utilize números repetidos ou sequências de números.")
            Exit Sub
        End If

        ' criptografar senha
        wc_senha = criptografa(txtNova.Text, strzeron(wn_codigo, 4))

        exibir_aguardando()
        ' Any exception from either service path becomes False, which leads to the single
        ' connection message below.
        If wc_tipoacesso = "D" Then
            Try
                wb_result = WebServiceLocal.alterar_senha_usuario(wn_wregcliente, wc_senha, wn_codigo)
            Catch ex As Exception
                wb_result = False
            End Try
        Else
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient
                ' The endpoint is read from wc_cnWeb on each call, and Abort in Finally tears the
                ' client down whether the call succeeded or threw.
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                wb_result = ws.alterar_senha_usuario(wn_wregcliente, wc_senha, wn_codigo)
            Catch ex As Exception
                wb_result = False
            Finally
                If ws IsNot Nothing Then ws.Abort()
            End Try
        End If
        fechar_aguardando()

        ' The local table is touched only after the remote change succeeded, so a failed call
        ' leaves both sides unchanged.
        If Not wb_result Then
            mensagem("Atenção!", "Não foi possível fazer a alteração de senha na RETAGUARDA. Verifique sua conexão com a internet e tente novamente.")
            Exit Sub
        End If

        ' atualiza senha no banco LOCAL
        sa.Connection = cnLoja
        sa.CommandText = "update usuario set senha=@psenha where codigo=@pcodigo"
        sa.Parameters.Add("psenha", SqlDbType.VarChar)
        sa.Parameters.Add("pcodigo", SqlDbType.Int)
        sa.Parameters.Item("psenha").Value = wc_senha
        sa.Parameters.Item("pcodigo").Value = wn_codigo
        Try
            abrir_cnSQL(cnLoja)
            sa.ExecuteNonQuery()
            fechar_cn(cnLoja)
            ' The in-memory record keeps the plain text, which is what the check against txtSenha
            ' above compares with.
            If stUsuario.codigo = wn_codigo Then
                stUsuario.senha = txtNova.Text
            End If
            If Not stUsuario.trocainicial Then
                Dim st_tabela As DataRow
                st_tabela = frmUsuarios.tbUsuario.Rows(wn_linhadev(frmUsuarios.GridView1))
                st_tabela("senha") = wc_senha
                st_tabela = Nothing
                ' AcceptChanges marks the edited row unchanged, so the grid's table does not hold
                ' it as a pending edit.
                frmUsuarios.tbUsuario.AcceptChanges()
            End If
            stUsuario.confirmaalterasenha = True
            Me.Dispose()
        Catch ex As Exception
            ' On a database error the connection is closed and the form stays open, although the
            ' remote change has already been made.
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
        End Try

    End Sub
    Private Sub txtSenha_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSenha.KeyPress
        ' Each password box passes its keystrokes to so_numeros_dev, and its result decides
        ' whether the key is discarded.
        e.Handled = so_numeros_dev(e, txtSenha, False)
    End Sub

    Private Sub txtNova_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNova.KeyPress
        e.Handled = so_numeros_dev(e, txtNova, False)
    End Sub

    Private Sub txtConfirma_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtConfirma.KeyPress
        e.Handled = so_numeros_dev(e, txtConfirma, False)
    End Sub
End Class
End Namespace
