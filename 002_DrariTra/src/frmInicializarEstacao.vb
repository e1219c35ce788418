''' <summary>
''' Registers a workstation for the current store, or moves an existing workstation record onto a
''' free license, depending on the global wc_operacao ("I" inserts, anything else updates). The
''' confirm button validates the form against the stations already loaded in frmLicencas.tbEstacao,
''' writes to the remote web service through grava_servidor, and only after that succeeds writes the
''' local estacao table inside a transaction on cnLoja. The radio group index 0 to 2 maps to the
''' stored tipo and license cod_tipo values 3 to 5. On success wl_confirma is set to True before the
''' form disposes itself, so the caller can tell a completed operation from a cancel.
''' </summary>
Public Class frmInicializarEstacao
    ''' <summary>
    ''' Holds the license lookup returned by the web service; only its first row is read, and it is
    ''' refilled on each insert attempt.
    ''' </summary>
    Private tbLicenca As DataTable

    Private Sub frmInicializarEstacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextEdit1.Text = ""
        TextEdit2.Text = ""
        ' Defaults the machine name to this computer, so a station is normally registered from the
        ' machine it will run on.
        TextEdit3.Text = System.Windows.Forms.SystemInformation.ComputerName.ToString

        TextEdit2.Enabled = True
        RadioGroup1.Enabled = True

        ' In "A" mode the selected grid row supplies the license and type, and both fields are
        ' locked so only the sigla and machine name can change.
        If wc_operacao = "A" Then   '--->   Alterando informações da estação - número de licença não pode ser modificada / computador não pode ser modificado
            Dim dRow As DataRow = frmLicencas.tbEstacao.Rows(wn_linhadev(frmLicencas.GridView1))

            TextEdit2.Text = dRow.Item("nlicenca")
            ' Stored tipo 3, 4 or 5 becomes radio index 0, 1 or 2; for example tipo 4 selects
            ' index 1 (Caixa).
            RadioGroup1.SelectedIndex = dRow.Item("tipo") - 3
            dRow = Nothing

            TextEdit2.Enabled = False
            RadioGroup1.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' wl_confirma is set only when the chosen routine returns True; on any validation or write
    ''' failure the form stays open for correction.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If wc_operacao = "I" Then   '--->   Cadastrando nova estação
            If cadastro_nova_licenca() = True Then
                wl_confirma = True
                Me.Dispose()
            End If
        Else                        '--->   Migrando licença / trocando estação de licença
            If utilizar_licenca_livre() = True Then
                wl_confirma = True
                Me.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes without touching wl_confirma, which the caller reads as a cancel.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs local checks, then remote license checks, then the user confirmation, then the server
    ''' write and finally the local insert; each step returns False at its first failure, so later
    ''' steps never run.
    ''' </summary>
    Function cadastro_nova_licenca() As Boolean
        '------>    Tratamento das variáveis
        TextEdit1.Text = Trim(TextEdit1.Text)
        TextEdit2.Text = Trim(TextEdit2.Text)
        TextEdit3.Text = Trim(TextEdit3.Text)
        '------>    

        '--->   Validações
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a Sigla da Estação.")
            TextEdit1.Focus()
            Return False
        End If
        ' Length is counted after trimming, so "AB" or " AB " is rejected and "ABC" passes.
        If Len(TextEdit1.Text) < 3 Then
            mensagem("Atenção!", "Sigla da Estação deve conter no mínimo 3 caracteres.")
            TextEdit1.Focus()
            Return False
        End If
        If TextEdit2.Text = "" Then
            mensagem("Atenção!", "Informe o número da Licença.")
            TextEdit2.Focus()
            Return False
        End If
        If Valida_licenca(TextEdit2.Text) = False Then
            mensagem("Atenção!", "Número de Licença inválido.")
            TextEdit2.Focus()
            Return False
        End If
        If TextEdit3.Text = "" Then
            mensagem("Atenção!", "Informe o nome do computador.")
            TextEdit3.Focus()
            Return False
        End If
        '--->   Sigla já cadastrada

        For nx As Integer = 0 To frmLicencas.tbEstacao.Rows.Count - 1
            Dim dRow As DataRow = frmLicencas.tbEstacao.Rows(nx)
            If TextEdit1.Text = dRow.Item("estacao") Then
                mensagem("Atenção!", "Sigla da Estação já utilizada nesta loja.")
                TextEdit1.Focus()
                Return False
            End If
            If TextEdit2.Text = dRow.Item("nlicenca") Then
                mensagem("Atenção!", "Licença já utilizada nesta loja.")
                TextEdit2.Focus()
                Return False
            End If
            If TextEdit3.Text = dRow.Item("maquina") Then
                mensagem("Atenção!", "Computador já cadastrado.")
                TextEdit1.Focus()
                Return False
            End If
            dRow = Nothing
        Next
        '--->   Obtém dados da licença de loja digitado
        Try
            ' The waiting splash is closed on both the success and the exception path, so a failed
            ' call does not leave it on screen.
            DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(GetType(frmAguardando))
            Dim webAdm As New webAdmLordaNor.AdmServiceNVSoapClient
            webAdm.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebVelmerex)
            tbLicenca = webAdm.webvelmerex_verifica_licenca_disponivel_loja(TextEdit2.Text)
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm()
        Catch ex As Exception
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm()
            erro_comum(Err.Description)
            Return False
        End Try
        '--->   Validando licença informada
        If tbLicenca.Rows.Count = 0 Then
            mensagem("Atenção!", "A Licença informada não está cadastrada.")
            Return False
        End If
        Dim dRow6 As DataRow = tbLicenca.Rows(0)
        ' The license must belong to the same client and store as the first row of
        ' frmLicencas.tbControle.
        If dRow6.Item("cod_cliente") <> frmLicencas.tbControle.Rows(0).Item("codigocliente") Then
            mensagem("Atenção!", "Esta Licença não pertence a este cliente.")
            Return False
        End If
        If dRow6.Item("codigoloja") <> frmLicencas.tbControle.Rows(0).Item("codigoloja") Then
            mensagem("Atenção!", "Esta Licença não pertence a esta Loja.")
            Return False
        End If
        ' Each radio choice demands a matching license type: index 0 needs cod_tipo 3, index 1
        ' needs 4, index 2 needs 5.
        Select Case RadioGroup1.SelectedIndex
            Case 0 ' ADMINISTRATIVO DE LOJA
                If dRow6.Item("cod_tipo") <> 3 Then
                    mensagem("Atenção!", "Esta Licença não é do tipo correto para Administrativo de Loja.")
                    Return False
                End If
            Case 1 ' CAIXA DE LOJA
                If dRow6.Item("cod_tipo") <> 4 Then
                    mensagem("Atenção!", "Esta Licença não é do tipo correto para Caixa de Loja.")
                    Return False
                End If
            Case 2 ' PDV DE LOJA
                If dRow6.Item("cod_tipo") <> 5 Then
                    mensagem("Atenção!", "Esta Licença não é do tipo correto para PDV de Loja.")
                    Return False
                End If
        End Select
        ' Checked in order finalized, in use, not approved; the user sees only the first condition
        ' that fails.
        If dRow6.Item("finalizada") = True Then
            mensagem("Atenção!", "Esta Licença foi finalizada. Não pode ser utilizada.")
            Return False
        End If
        If dRow6.Item("emuso") = True Then
            mensagem("Atenção!", "Esta Licença já foi utilizada. Não pode ser utilizada novamente.")
            Return False
        End If
        If dRow6.Item("aprovada") = False Then
            mensagem("Atenção!", "Esta Licença ainda não foi aprovada pela Retaguarda. Solicite aprovação e tente novamente.")
            Return False
        End If
        dRow6 = Nothing
        '--->   

        '--->   Grava no SERVIDOR
        If confirma("Estação", "Confirma cadastro da Estação " + TextEdit1.Text + " ?") = False Then
            Return False
        End If
        ' The server is written before the local database, so the local insert happens only after
        ' the remote registration succeeds.
        If grava_servidor(TextEdit1.Text, TextEdit2.Text, TextEdit3.Text) = False Then       '--->   Estação / Loja escrita no servidor
            Return False
        End If
        '--->   Grava no LOCAL
        Dim wc_maquina As String = TextEdit3.Text
        Dim dtCmd As New SqlClient.SqlCommand
        dtCmd.Connection = cnLoja
        dtCmd.CommandText = "insert into estacao (estacao,tipo,nlicenca,maquina,comunicador) values (@pestacao,@ptipo,@pnlicenca,@pmaquina,@pcomunicador)"
        dtCmd.Parameters.Add("pestacao", SqlDbType.VarChar)
        dtCmd.Parameters.Add("ptipo", SqlDbType.Int)
        dtCmd.Parameters.Add("pnlicenca", SqlDbType.VarChar)
        dtCmd.Parameters.Add("pmaquina", SqlDbType.VarChar)
        dtCmd.Parameters.Add("pcomunicador", SqlDbType.VarChar)
        dtCmd.Parameters("pestacao").Value = TextEdit1.Text
        ' Radio index plus 3 gives the stored tipo, mirroring the minus 3 applied on load; index 2
        ' (PDV) stores 5.
        dtCmd.Parameters("ptipo").Value = RadioGroup1.SelectedIndex + 3
        dtCmd.Parameters("pnlicenca").Value = TextEdit2.Text
        dtCmd.Parameters("pmaquina").Value = wc_maquina
        ' Only one station per store is meant to carry comunicador "S": it is "S" when no loaded
        ' row has "S" (for example, the first station of a store) and "N" as soon as any row
        ' already has it.
        Dim wc_cominica As String = "S"
        For nx As Integer = 0 To frmLicencas.tbEstacao.Rows.Count - 1
            Dim dRow As DataRow = frmLicencas.tbEstacao.Rows(nx)
            If dRow.Item("comunicador") = "S" Then
                wc_cominica = "N"
                Exit For
            End If
            dRow = Nothing
        Next
        dtCmd.Parameters("pcomunicador").Value = wc_cominica

        Try
            ' Any failure opening the local connection aborts before a transaction is started.
            abrir_cnLoja()
        Catch ex As Exception
            erro_comum_local(Err.Description)
            Return False
        End Try
        ' Insert runs in its own transaction; on error it is rolled back and the function reports
        ' failure.
        Dim dbTrans As SqlClient.SqlTransaction = cnLoja.BeginTransaction
        dtCmd.Transaction = dbTrans
        Try
            dtCmd.ExecuteNonQuery()
            dbTrans.Commit()
            cnLoja.Close()
        Catch ex As Exception
            dbTrans.Rollback()
            erro_comum_local(Err.Description)
            Return False
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Migration path: reuses the selected row's license, so the license number is neither checked
    ''' locally nor looked up on the web service before the write.
    ''' </summary>
    Function utilizar_licenca_livre() As Boolean
        '------>    Tratamento das variáveis
        TextEdit1.Text = Trim(TextEdit1.Text)
        TextEdit2.Text = Trim(TextEdit2.Text)
        TextEdit3.Text = Trim(TextEdit3.Text)
        '------>    

        '--->   Validações
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a Sigla da Estação.")
            TextEdit1.Focus()
            Return False
        End If
        If Len(TextEdit1.Text) < 3 Then
            mensagem("Atenção!", "Sigla da Estação deve conter no mínimo 3 caracteres.")
            TextEdit1.Focus()
            Return False
        End If
        If TextEdit3.Text = "" Then
            mensagem("Atenção!", "Informe o nome do computador.")
            TextEdit3.Focus()
            Return False
        End If
        '--->   Sigla já cadastrada
        For nx As Integer = 0 To frmLicencas.tbEstacao.Rows.Count - 1
            Dim dRow As DataRow = frmLicencas.tbEstacao.Rows(nx)
            If TextEdit1.Text = dRow.Item("estacao") Then
                mensagem("Atenção!", "Sigla da Estação já utilizada nesta loja.")
                TextEdit1.Focus()
                Return False
            End If
            If TextEdit3.Text = dRow.Item("maquina") Then
                mensagem("Atenção!", "Computador já cadastrado.")
                TextEdit1.Focus()
                Return False
            End If
            dRow = Nothing
        Next
        '--->
        If confirma("Utilizar Licença", "Confirma utilização da Licença " + TextEdit2.Text + " ?") = False Then
            Return False
        End If
        '--->   Grava no SERVIDOR
        If grava_servidor(TextEdit1.Text, TextEdit2.Text, TextEdit3.Text) = False Then       '--->   Estação / Loja escrita no servidor
            Return False
        End If
        '--->   Grava no LOCAL
        Dim wc_maquina As String = TextEdit3.Text
        Dim dtCmd As New SqlClient.SqlCommand
        dtCmd.Connection = cnLoja
        ' Only sigla, machine and comunicador change; tipo and nlicenca of the row keyed by chave
        ' are kept.
        dtCmd.CommandText = "update estacao set estacao=@pestacao,maquina=@pmaquina,comunicador=@pcomunicador where chave=@pchave"
        dtCmd.Parameters.Add("pestacao", SqlDbType.VarChar)
        dtCmd.Parameters.Add("pmaquina", SqlDbType.VarChar)
        dtCmd.Parameters.Add("pcomunicador", SqlDbType.VarChar)
        dtCmd.Parameters.Add("pchave", SqlDbType.Int)

        ' Same comunicador rule as on insert, evaluated over all loaded rows, the selected one
        ' included.
        Dim wc_cominica As String = "S"
        For nx As Integer = 0 To frmLicencas.tbEstacao.Rows.Count - 1
            Dim dRow As DataRow = frmLicencas.tbEstacao.Rows(nx)
            If dRow.Item("comunicador") = "S" Then
                wc_cominica = "N"
                Exit For
            End If
            dRow = Nothing
        Next
        dtCmd.Parameters("pcomunicador").Value = wc_cominica

        ' The primary key is taken from the grid row selected when the form opened.
        Dim nx1 As Integer = frmLicencas.tbEstacao.Rows(wn_linhadev(frmLicencas.GridView1)).Item("chave")

        Try
            abrir_cnLoja()
        Catch ex As Exception
            erro_comum_local(Err.Description)
            Return False
        End Try
        Dim dbTrans As SqlClient.SqlTransaction = cnLoja.BeginTransaction
        dtCmd.Transaction = dbTrans
        Try
            ' Parameter values are assigned inside the try so any failure here also rolls back the
            ' transaction.
            dtCmd.Parameters("pestacao").Value = TextEdit1.Text
            dtCmd.Parameters("pmaquina").Value = wc_maquina
            dtCmd.Parameters("pchave").Value = nx1

            dtCmd.ExecuteNonQuery()
            dbTrans.Commit()
            cnLoja.Close()
        Catch ex As Exception
            dbTrans.Rollback()
            erro_comum_local(Err.Description)
            Return False
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Chooses the remote call by wc_operacao: "I" confirms a new license for the store, anything
    ''' else updates the license's station; rt stays False if the call throws.
    ''' </summary>
    Function grava_servidor(ByVal wc_estacao As String, ByVal wc_nlicenca As String, ByVal wc_maquina As String) As Boolean
        Dim rt As Boolean = False
        Try
            Dim webAdm As New webAdmLordaNor.AdmServiceNVSoapClient
            webAdm.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebVelmerex)
            If wc_operacao = "I" Then   '---->          Cadastra estação em estação_novas_lojas
                rt = webAdm.webvelmerex_confirma_licenca_loja(wc_estacao, wc_nlicenca, wc_maquina)
            Else    '--->   Migra estação para outra licença
                rt = webAdm.webvelmerex_atualiza_licenca(wc_estacao, wc_nlicenca, wc_maquina)
            End If
        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
        Return rt
    End Function

    ''' <summary>
    ''' so_numeros_dev decides whether the key is swallowed; a True result suppresses the character
    ''' in the license field.
    ''' </summary>
    Private Sub TextEdit2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit2.KeyPress
        e.Handled = so_numeros_dev(e, TextEdit2)
    End Sub
End Class
