''' <summary>
''' Login form with a virtual keypad that never shows the typed digits. On load it reads the control
''' table and the users allowed at the current maximum level, then deals the ten digits at random
''' onto five buttons, two per button. Each click adds the button's row index (0–4) to the password
''' box, not a digit. `confirma_virtual` checks each stored password character against the pair on
''' the pressed button. On success it records the authorizing user and, at level 70, also logs that
''' user in through `stUsuario`.
''' </summary>
Public Class frmTecladoVirtual
    ''' <summary>
    ''' Users shown in `LookUpEdit1`. The confirm methods read rows by `LookUpEdit1.ItemIndex`, so
    ''' the lookup list must keep this table's row order.
    ''' </summary>
    Dim tbUsuario As New DataTable
    ''' <summary>
    ''' Only its first row is read, for the `codigoloja` store code.
    ''' </summary>
    Dim tbControle As New DataTable

    Private Sub frmTecladoVirtual_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carregar_datasets() Then
            If tbUsuario.Rows.Count > 0 Then
                ' `gerar_teclas` scans every existing row for used digits and writes `n2` into
                ' rows 0–4, so old rows must be gone first.
                DsCadastros.tecladovirtual.Rows.Clear()
                stLoja.codigo = tbControle.Rows(0)("codigoloja")
                gerar_teclas()
                fraTeclas.Visible = True
                txtSenha.Properties.ReadOnly = True
                Me.Size = New Point(250, 365)
                ' Preselects the first user so an index is selected before confirmation.
                Me.LookUpEdit1.EditValue = tbUsuario.Rows(0)("codigo")

            Else
                mensagem("Atenção!", "Não existem usuários cadastrados para fazer o gerenciamento de licenças.")
                Me.Dispose()
            End If
        Else
            Me.Dispose()
        End If
    End Sub
    Public Function carregar_datasets() As Boolean
        ' Both tables are cleared before reloading so no rows remain from a previous load.
        tbControle.Rows.Clear()
        tbUsuario.Rows.Clear()
        Try
            tbControle = carrega_cadastro_padrao("controle", "", "")
            ' The store code is set before the user query because it is passed to
            ' `carrega_usuario_nivel`.
            If tbControle.Rows.Count > 0 Then stLoja.codigo = tbControle.Rows(0)("codigoloja")
            tbUsuario = carrega_usuario_nivel(stUsuario.cod_tipo_maximo, stLoja.codigo)
            ' An empty control table or user list both count as failure, and the load handler then
            ' disposes the form.
            If tb_Vazia(tbControle) Or tb_Vazia(tbUsuario) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            Else
                UsuarioBindingSource.DataSource = tbUsuario


            End If
            Return True
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
    End Function
    Private Sub frmTecladoVirtual_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' At level 50 the cursor starts in the password box.
        If stUsuario.cod_tipo_maximo = 50 Then txtSenha.Focus()
    End Sub
    Public Function gerar_teclas() As Boolean
        Dim linha, i, aleatorio As Integer
        Dim ok As Boolean
        Dim letra As String

        ' Seeds `Rnd` so the digit layout differs on each opening.
        Randomize()

        For i = 0 To 4
            While True
                ' `9 * Rnd()` lies in [0, 9), and assigning it to an Integer rounds it. For
                ' example, 8.6 becomes 9, so results range from 0 to 9.
                aleatorio = (9 * Rnd()) 'Números aleatórios menores que 10.
                ok = True
                ' A candidate is rejected if it already sits in `n1` or `n2` of any row, and the
                ' draw repeats until an unused digit comes up.
                For linha = 0 To DsCadastros.tecladovirtual.Rows.Count - 1
                    With DsCadastros.tecladovirtual.Rows(linha)
                        If (.Item("n1") = aleatorio Or .Item("n2") = aleatorio) Then
                            ok = False
                            Exit For
                        End If
                    End With
                Next
                If ok = True Then
                    ' Each accepted first digit creates one of the five rows.
                    DsCadastros.tecladovirtual.Rows.Add()
                    With DsCadastros.tecladovirtual.Rows(DsCadastros.tecladovirtual.Rows.Count - 1)
                        .Item("n1") = aleatorio
                    End With
                    Exit While
                End If
            End While
        Next
        ' The second pass gives each of the same five rows a partner digit. Together the passes
        ' use all ten digits exactly once, so the last picks may need many draws.
        For i = 0 To 4
            While True
                aleatorio = (9 * Rnd()) 'Números aleatórios menores que 10.
                ok = True
                For linha = 0 To DsCadastros.tecladovirtual.Rows.Count - 1
                    With DsCadastros.tecladovirtual.Rows(linha)
                        If (.Item("n1") = aleatorio Or .Item("n2") = aleatorio) Then
                            ok = False
                            Exit For
                        End If
                    End With
                Next
                If ok = True Then
                    With DsCadastros.tecladovirtual.Rows(i)
                        .Item("n2") = aleatorio
                    End With
                    Exit While
                End If
            End While
        Next
        ' Captions such as "3 ou 7" show the pair each button stands for.
        For i = 0 To 4
            With DsCadastros.tecladovirtual.Rows(i)
                letra = .Item("n1") & " ou " & .Item("n2")
                Select Case i
                    Case 0 : bt01.Text = letra
                    Case 1 : bt02.Text = letra
                    Case 2 : bt03.Text = letra
                    Case 3 : bt04.Text = letra
                    Case 4 : bt05.Text = letra
                End Select
            End With
        Next
        Return True
    End Function
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' The form closes with `confirma` set only when the password check passes.
        If confirma_virtual() = False Then Exit Sub
        stUsuario.confirma = True
        Me.Dispose()
    End Sub
    Public Function confirma_virtual() As Boolean
        Dim senha As String
        Dim i, tamanho, j As Integer

        txtSenha.Text = Trim(txtSenha.Text)

        If txtSenha.Text = "" Then
            mensagem("Login", "Informe a Senha utilizando o teclado virtual.")
            txtSenha.Focus()
            Return False
        End If

        ' The selected lookup item picks the user row whose stored password is decrypted, keyed by
        ' its code through `strzeron`.
        With tbUsuario.Rows(LookUpEdit1.ItemIndex)
            senha = descriptografa(.Item("senha"), strzeron(.Item("codigo"), 4))
            tamanho = Len(senha)
            ' One key press covers exactly one password character, so the lengths must match.
            If Not Len(senha) = Len(txtSenha.Text) Then
                mensagem("Login", "Senha inválida.")
                txtSenha.Text = ""
                txtSenha.Focus()
                Return False
            End If
            ' Each typed character is a row index. For password "37" with row 0 showing "3 ou 7",
            ' typing "00" passes because each character is in row 0's pair.
            For i = 1 To tamanho
                j = Mid(txtSenha.Text, i, 1)
                With DsCadastros.tecladovirtual.Rows(j)
                    If Not (Mid(senha, i, 1) = .Item("n1") Or Mid(senha, i, 1) = .Item("n2")) Then
                        mensagem("Login", "Senha inválida.")
                        txtSenha.Text = ""
                        txtSenha.Focus()
                        Return False
                    End If
                End With
            Next i
            ' At level 70 the chosen user becomes the session user; at other levels only the
            ' authorizer is stored.
            If stUsuario.cod_tipo_maximo = 70 Then
                stUsuario.codigo = .Item("codigo")
                stUsuario.cod_tipo = .Item("cod_tipo")
                stUsuario.descricao = .Item("descricao")
                stUsuario.senha = senha
            End If
            stUsuario.codigoultimaautorizacao = .Item("codigo")
        End With

        Return True
    End Function
    ''' <summary>
    ''' Same check without the keypad: the typed text must equal the decrypted password exactly.
    ''' </summary>
    Public Function confirma_direta() As Boolean
        Dim senha As String
        Dim tamanho As Integer

        txtSenha.Text = Trim(txtSenha.Text)

        If txtSenha.Text = "" Then
            mensagem("Login", "Informe a Senha.")
            txtSenha.Focus()
            Return False
        End If
        With tbUsuario.Rows(LookUpEdit1.ItemIndex)
            senha = descriptografa(.Item("senha"), strzeron(.Item("codigo"), 4))
            tamanho = Len(senha)
            If Not Len(senha) = Len(txtSenha.Text) Then
                mensagem("Login", "Senha inválida.")
                txtSenha.Text = ""
                txtSenha.Focus()
                Return False
            End If
            If senha <> txtSenha.Text Then
                mensagem("Login", "Senha inválida.")
                txtSenha.Text = ""
                txtSenha.Focus()
                Return False
            End If
            If stUsuario.cod_tipo_maximo = 70 Then
                stUsuario.codigo = .Item("codigo")
                stUsuario.cod_tipo = .Item("cod_tipo")
                stUsuario.descricao = .Item("descricao")
                stUsuario.senha = txtSenha.Text
            End If
            stUsuario.codigoultimaautorizacao = .Item("codigo")
        End With

        Return True
    End Function
    ''' <summary>
    ''' Each button passes its row index in `DsCadastros.tecladovirtual`, which `confirma_virtual`
    ''' later reads back.
    ''' </summary>
    Private Sub bt01_Click(sender As Object, e As EventArgs) Handles bt01.Click
        Call tecla_pressionada(0)
    End Sub
    Private Sub bt02_Click(sender As Object, e As EventArgs) Handles bt02.Click
        Call tecla_pressionada(1)
    End Sub
    Private Sub bt03_Click(sender As Object, e As EventArgs) Handles bt03.Click
        Call tecla_pressionada(2)
    End Sub
    Private Sub bt04_Click(sender As Object, e As EventArgs) Handles bt04.Click
        Call tecla_pressionada(3)
    End Sub
    Private Sub bt05_Click(sender As Object, e As EventArgs) Handles bt05.Click
        Call tecla_pressionada(4)
    End Sub
    ''' <summary>
    ''' Input is capped at ten characters, and a press at the cap is ignored and returns False.
    ''' </summary>
    Public Function tecla_pressionada(ByVal wc_tecla As String) As Boolean
        txtSenha.Text = Trim(txtSenha.Text)
        If Len(txtSenha.Text) >= 10 Then Return False
        txtSenha.Text = txtSenha.Text & wc_tecla
        Return True
    End Function
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closes without setting `stUsuario.confirma`.
        Me.Dispose()
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Clears all keys typed so far.
        txtSenha.Text = ""
    End Sub
End Class
