Imports DevExpress.XtraEditors

Namespace DalreNix
''' <summary>
''' Password prompt that checks the user picked in LookUpEdit1 against that user's stored encrypted
''' password. The password is either typed directly or entered through five shuffled two-digit
''' buttons. The outcome reaches the caller only through VariaveisPublicas.stUsuario (confirma and
''' the authorization fields), and the form closes itself with Dispose instead of returning a
''' DialogResult.
''' </summary>
Public Class frmTecladoVirtual
    ''' <summary>
    ''' Window class style bit ORed into CreateParams to disable the title-bar close button. That
    ''' leaves Confirma, Cancela or the function keys as the ways out, and each of them sets
    ''' confirma before closing.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' Users offered in the lookup, loaded in Load. confirma_virtual and confirma_direta index it
    ''' with LookUpEdit1.ItemIndex, so its row order must match what the binding source shows.
    ''' </summary>
    Private tbUsuario As New DataTable
    ''' <summary>
    ''' Reset to False before frmSenhaVelmerex is shown and read after it closes; only a True value
    ''' then completes the VELMEREX confirmation. It is Public, so code outside this class can set
    ''' it.
    ''' </summary>
    Public wl_contrasenha As Boolean
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmTecladoVirtual_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Drops the digit pairs of an earlier showing. Without this, leftover rows would already
        ' hold all ten digits, and the retry loop in gerar_teclas could never find a free one.
        DsApoio.tecladovirtual.Rows.Clear()
        ' "V" selects the virtual keypad: buttons shown, field read-only so input comes only from
        ' the buttons, and a taller form. Any other value gives a plain editable field.
        If VariaveisPublicas.stLoja.tiposenha = "V" Then
            gerar_teclas()
            fraTeclas.Visible = True
            txtSenha.Properties.ReadOnly = True
            Me.Size = New Point(250, 365)
        Else
            fraTeclas.Visible = False
            txtSenha.Properties.ReadOnly = False
            Me.Size = New Point(250, 197)
        End If
        cmdCancela.Enabled = VariaveisPublicas.stUsuario.permitecancelar
        Try
            ' usarteclado 1 turns on KeyPreview so F2 to F5 reach the form's KeyDown even while a
            ' child control has focus, and the captions advertise those keys.
            If VariaveisPublicas.stLoja.usarteclado = 1 Then
                Me.KeyPreview = True
                cmdConfirma.Text = "Confirma (F2)"
                cmdCancela.Text = "Cancela (F3)"
                FraUsuario.Text = "Usuário (F4)"
                fraSenha.Text = "Senha (F5 = Digitar Senha)"
            Else
                Me.KeyPreview = False
                FraUsuario.Text = "Usuário"
                fraSenha.Text = "Senha"
                cmdConfirma.Text = "Confirma"
                cmdCancela.Text = "Cancela"
            End If
            tbUsuario.Rows.Clear()
            ' -1 loads through carrega_usuario_Velmerex; any other value is passed as a level,
            ' with the store code, to carrega_usuario_nivel.
            If VariaveisPublicas.stUsuario.cod_tipo_maximo = -1 Then
                tbUsuario = RotinasDados.carrega_usuario_Velmerex()
            Else
                tbUsuario = RotinasDados.carrega_usuario_nivel(VariaveisPublicas.stUsuario.cod_tipo_maximo, VariaveisPublicas.stLoja.codigo)
            End If
            Dim wn_qtda As Integer = tbUsuario.Rows.Count
            ' With an empty list and -1, the form closes with confirma left as it was. Otherwise
            ' stUsuario becomes a provisional administrator (code 1, type 20) with confirma True,
            ' so the caller proceeds without a prompt.
            If wn_qtda = 0 Then
                If VariaveisPublicas.stUsuario.cod_tipo_maximo = -1 Then
                    Me.Dispose()
                    Exit Sub
                Else
                    VariaveisPublicas.stUsuario.codigo = 1
                    VariaveisPublicas.stUsuario.cod_tipo = 20
                    VariaveisPublicas.stUsuario.descricao = "ADM PROVISÓRIO"
                    VariaveisPublicas.stUsuario.senha = Senhas.criptografa("123", "1")
                    VariaveisPublicas.stUsuario.codigoultimaautorizacao = 0
                    VariaveisPublicas.stUsuario.nomeultimaautorizacao = ""
                    VariaveisPublicas.stUsuario.codtipoescolhido = 0
                    VariaveisPublicas.stUsuario.descricaotipo = "PROVISÓRIO"
                    VariaveisPublicas.stUsuario.confirma = True
                    Me.Dispose()
                    Exit Sub
                End If
            End If

            UsuarioBindingSource.DataSource = tbUsuario
            ' Preselects the first row so that ItemIndex points at a real row when confirming.
            LookUpEdit1.EditValue = tbUsuario.Rows(0).Item("codigo")

        Catch ex As Exception
            Rotinas.mensagem("Login", ex.Message)
            VariaveisPublicas.stUsuario.confirma = False
            Me.Dispose()
        End Try
    End Sub

    Private Sub frmTecladoVirtual_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Acts only when usarteclado is 1, matching the KeyPreview setting made in Load.
        If VariaveisPublicas.stLoja.usarteclado = 1 Then
            Select Case e.KeyCode
                Case Keys.F2
                    ' The same steps as Confirma, the VELMEREX counter-password included.
                    cmdConfirma_Click(sender, e)
                Case Keys.F3
                    VariaveisPublicas.stUsuario.confirma = False
                    Me.Dispose()
                Case Keys.F4
                    LookUpEdit1.Focus()
                Case Keys.F5
                    ' The flag is reset before frmDigitarSenha opens, and its senha is copied into
                    ' txtSenha only if the flag comes back True. The check then always uses
                    ' confirma_direta, even with the virtual keypad, so the text is compared as
                    ' the password itself and not as button indexes.
                    VariaveisPublicas.stUsarTeclado.confirma = False
                    Call frmDigitarSenha.ShowDialog()
                    If Not VariaveisPublicas.stUsarTeclado.confirma Then Exit Sub
                    txtSenha.Text = VariaveisPublicas.stUsarTeclado.senha
                    If Not confirma_direta() Then Exit Sub
                    If LookUpEdit1.Text = "VELMEREX" And VariaveisPublicas.wn_registrocliente <= 2999999 And VariaveisPublicas.stLoja.computador <> "LORDANORSIS" Then
                        wl_contrasenha = False
                        Call frmSenhaVelmerex.ShowDialog()
                        If wl_contrasenha Then
                            VariaveisPublicas.stUsuario.confirma = True
                            Me.Dispose()
                        End If
                    Else
                        VariaveisPublicas.stUsuario.confirma = True
                        Me.Dispose()
                    End If
            End Select
        End If
    End Sub

    Private Sub frmTecladoVirtual_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        LookUpEdit1.Focus()
    End Sub

    ''' <summary>
    ''' Shuffles the digits 0 to 9 into five rows of tecladovirtual, each row a pair n1/n2 shown on
    ''' one button. The first loop fills n1 of five new rows, and the second fills n2 of the same
    ''' rows. Every draw is retried until its digit appears in no n1 or n2 yet, so all ten digits
    ''' end up used exactly once. Returns True in every case.
    ''' </summary>
    Public Function gerar_teclas() As Boolean
        Dim wn_cont As Integer = 0
        Dim wn_pont As Integer
        Dim wn_numero As Integer
        Dim wl_achou As Boolean
        Dim wc_tecla As String

        Randomize()
        For wn_cont = 0 To 4
reinicia1:
            ' Rnd() lies in [0,1); times 9 and rounded by CInt this gives 0 through 9. Zero and 9
            ' come up about half as often as the other digits, which only affects how many retries
            ' are needed.
            wn_numero = CInt(Rnd() * 9)
            wl_achou = True
            For wn_pont = 0 To DsApoio.tecladovirtual.Rows.Count - 1
                If DsApoio.tecladovirtual.Rows(wn_pont).Item("n1") = wn_numero Or DsApoio.tecladovirtual.Rows(wn_pont).Item("n2") = wn_numero Then
                    wl_achou = False
                    Exit For
                End If
            Next wn_pont
            If wl_achou Then
                DsApoio.tecladovirtual.Rows.Add()
                DsApoio.tecladovirtual.Rows(DsApoio.tecladovirtual.Rows.Count - 1).Item("n1") = wn_numero
            Else
                ' Draws again for the same position. With few free digits left, this can repeat
                ' many times before one fits.
                GoTo reinicia1
            End If
        Next wn_cont

        For wn_cont = 0 To 4
reinicia2:
            wn_numero = CInt(Rnd() * 9)
            wl_achou = True
            For wn_pont = 0 To DsApoio.tecladovirtual.Rows.Count - 1
                If DsApoio.tecladovirtual.Rows(wn_pont).Item("n1") = wn_numero Or DsApoio.tecladovirtual.Rows(wn_pont).Item("n2") = wn_numero Then
                    wl_achou = False
                    Exit For
                End If
            Next wn_pont
            If wl_achou Then
                ' Rows created by the first loop are reused by index, so row wn_cont receives its
                ' second digit here.
                DsApoio.tecladovirtual.Rows(wn_cont).Item("n2") = wn_numero
            Else
                GoTo reinicia2
            End If
        Next wn_cont

        For wn_cont = 0 To 4
            ' Example: row 0 = (3, 7) puts "3 ou 7" on bt01.
            wc_tecla = DsApoio.tecladovirtual.Rows(wn_cont).Item("n1") & " ou " & DsApoio.tecladovirtual.Rows(wn_cont).Item("n2")
            Select Case wn_cont
                Case 0
                    bt01.Text = wc_tecla
                Case 1
                    bt02.Text = wc_tecla
                Case 2
                    bt03.Text = wc_tecla
                Case 3
                    bt04.Text = wc_tecla
                Case 4
                    bt05.Text = wc_tecla
            End Select
        Next wn_cont
        Return True

    End Function

    ''' <summary>
    ''' Uses the virtual or the direct check according to tiposenha. If it passes, user VELMEREX
    ''' also needs frmSenhaVelmerex when wn_registrocliente is at most 2999999 and the computer is
    ''' not LORDANORSIS. Otherwise confirma becomes True and the form closes. A failed check leaves
    ''' the form open for another try.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If VariaveisPublicas.stLoja.tiposenha = "V" Then
            If Not confirma_virtual() Then Exit Sub
        Else
            If Not confirma_direta() Then Exit Sub
        End If
        If LookUpEdit1.Text = "VELMEREX" And VariaveisPublicas.wn_registrocliente <= 2999999 And VariaveisPublicas.stLoja.computador <> "LORDANORSIS" Then
            wl_contrasenha = False
            Call frmSenhaVelmerex.ShowDialog()
            If wl_contrasenha Then
                VariaveisPublicas.stUsuario.confirma = True
                Me.Dispose()
            End If
        Else
            VariaveisPublicas.stUsuario.confirma = True
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' In virtual mode txtSenha holds button indexes 0 to 4, not password digits. After an
    ''' equal-length test, each typed index selects a tecladovirtual row, and the stored password's
    ''' digit at the same position must equal that row's n1 or n2. Example: stored "37", row 0 = (3,
    ''' 7); pressing bt01 twice gives "00", where '3' matches n1 and '7' matches n2, so it passes.
    ''' Several passwords therefore share one key sequence.
    ''' </summary>
    Public Function confirma_virtual() As Boolean

        Dim wc_senha As String
        Dim wn_tamanho, wn_mostra, wn_value As Integer

        txtSenha.Text = Trim(txtSenha.Text)
        If txtSenha.Text = "" Then
            Rotinas.mensagem("Login", "Informe a Senha utilizando o teclado virtual.")
            txtSenha.Focus()
            Return False
        Else
            With tbUsuario.Rows(LookUpEdit1.ItemIndex)
                ' The stored password is decrypted using as key the user's code passed through
                ' Rotinas.strzeron with width 4.
                wc_senha = Senhas.descriptografa(.Item("senha"), Rotinas.strzeron(.Item("codigo"), 4))
                wn_tamanho = Len(wc_senha)
                ' A length mismatch is rejected before the position-by-position comparison.
                If Len(wc_senha) <> Len(txtSenha.Text) Then
                    Rotinas.mensagem("Login", "Senha inválida.")
                    txtSenha.Text = ""
                    txtSenha.Focus()
                    Return False
                End If
                For wn_mostra = 1 To wn_tamanho
                    wn_value = CInt(Mid(txtSenha.Text, wn_mostra, 1))
                    With DsApoio.tecladovirtual.Rows(wn_value)
                        If Not (Mid(wc_senha, wn_mostra, 1) = .Item("n1") Or Mid(wc_senha, wn_mostra, 1) = .Item("n2")) Then
                            Rotinas.mensagem("Login", "Senha inválida.")
                            txtSenha.Text = ""
                            txtSenha.Focus()
                            Return False
                        End If
                    End With
                Next wn_mostra
                ' With cod_tipo_maximo 70, the chosen user becomes the current user, and
                ' exibirmensagens is turned on only for VELMEREX. With any other value, stUsuario
                ' keeps its identity, and only the fields below record who authorized.
                If VariaveisPublicas.stUsuario.cod_tipo_maximo = 70 Then
                    VariaveisPublicas.stUsuario.codigo = .Item("codigo")
                    VariaveisPublicas.stUsuario.cod_tipo = .Item("cod_tipo")
                    VariaveisPublicas.stUsuario.descricao = .Item("descricao")
                    VariaveisPublicas.stUsuario.senha = wc_senha
                    If VariaveisPublicas.stUsuario.descricao = "VELMEREX" Then
                        VariaveisPublicas.stNFCe.exibirmensagens = True
                    Else
                        VariaveisPublicas.stNFCe.exibirmensagens = False
                    End If
                End If
                ' The last authorizer and its type are recorded whatever cod_tipo_maximo is.
                VariaveisPublicas.stUsuario.codigoultimaautorizacao = .Item("codigo")
                VariaveisPublicas.stUsuario.nomeultimaautorizacao = .Item("descricao")
                VariaveisPublicas.stUsuario.codtipoescolhido = .Item("cod_tipo")
                VariaveisPublicas.stUsuario.descricaotipo = .Item("descricao_tipo")

            End With
            Return True
        End If

    End Function

    ''' <summary>
    ''' The trimmed text must equal the decrypted stored password exactly; the length test only
    ''' rejects earlier with the same message. On success it updates stUsuario as confirma_virtual
    ''' does, but stores the typed text as senha.
    ''' </summary>
    Public Function confirma_direta() As Boolean

        Dim wc_senha As String
        Dim wn_tamanho As Integer

        txtSenha.Text = Trim(txtSenha.Text)
        If txtSenha.Text = "" Then
            Rotinas.mensagem("Login", "Informe a Senha.")
            txtSenha.Focus()
            Return False
        Else
            With tbUsuario.Rows(LookUpEdit1.ItemIndex)
                wc_senha = Senhas.descriptografa(.Item("senha"), Rotinas.strzeron(.Item("codigo"), 4))
                wn_tamanho = Len(wc_senha)
                If Len(wc_senha) <> Len(txtSenha.Text) Then
                    Rotinas.mensagem("Login", "Senha inválida.")
                    txtSenha.Text = ""
                    txtSenha.Focus()
                    Return False
                End If
                If wc_senha = txtSenha.Text Then
                Else
                    Rotinas.mensagem("Login", "Senha inválida.")
                    txtSenha.Text = ""
                    txtSenha.Focus()
                    Return False
                End If
                If VariaveisPublicas.stUsuario.cod_tipo_maximo = 70 Then
                    VariaveisPublicas.stUsuario.codigo = .Item("codigo")
                    VariaveisPublicas.stUsuario.cod_tipo = .Item("cod_tipo")
                    VariaveisPublicas.stUsuario.descricao = .Item("descricao")
                    VariaveisPublicas.stUsuario.senha = txtSenha.Text

                    If VariaveisPublicas.stUsuario.descricao = "VELMEREX" Then
                        VariaveisPublicas.stNFCe.exibirmensagens = True
                    Else
                        VariaveisPublicas.stNFCe.exibirmensagens = False
                    End If
                End If
                VariaveisPublicas.stUsuario.codigoultimaautorizacao = .Item("codigo")
                VariaveisPublicas.stUsuario.nomeultimaautorizacao = .Item("descricao")
                VariaveisPublicas.stUsuario.codtipoescolhido = .Item("cod_tipo")
                VariaveisPublicas.stUsuario.descricaotipo = .Item("descricao_tipo")

            End With
            Return True
        End If

    End Function

    Private Sub TileItem1_ItemClick(sender As Object, e As TileItemEventArgs)
        tecla_pressionada(0)
    End Sub
    Private Sub TileItem2_ItemClick(sender As Object, e As TileItemEventArgs)
        tecla_pressionada(1)
    End Sub
    Private Sub TileItem3_ItemClick(sender As Object, e As TileItemEventArgs)
        tecla_pressionada(2)
    End Sub
    Private Sub TileItem4_ItemClick(sender As Object, e As TileItemEventArgs)
        tecla_pressionada(3)
    End Sub
    Private Sub TileItem5_ItemClick(sender As Object, e As TileItemEventArgs)
        tecla_pressionada(4)
    End Sub

    Private Sub bt01_Click(sender As Object, e As EventArgs) Handles bt01.Click
        tecla_pressionada(0)
    End Sub

    Private Sub bt02_Click(sender As Object, e As EventArgs) Handles bt02.Click
        tecla_pressionada(1)
    End Sub

    Private Sub bt03_Click(sender As Object, e As EventArgs) Handles bt03.Click
        tecla_pressionada(2)
    End Sub

    Private Sub bt04_Click(sender As Object, e As EventArgs) Handles bt04.Click
        tecla_pressionada(3)
    End Sub

    Private Sub bt05_Click(sender As Object, e As EventArgs) Handles bt05.Click
        tecla_pressionada(4)
    End Sub

    Public Function tecla_pressionada(ByVal wc_tecla As String) As Boolean
        ' Receives a button index, an Integer converted to String, and appends it. Entry is capped
        ' at 10 characters, and it returns False without appending once the field is full.
        txtSenha.Text = Trim(txtSenha.Text)
        If Len(txtSenha.Text) < 10 Then
            txtSenha.Text = txtSenha.Text & wc_tecla
            Return True
        Else
            Return False
        End If

    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Handler for Cancela despite its name. confirma False tells the caller the prompt was
        ' refused.
        VariaveisPublicas.stUsuario.confirma = False
        Me.Dispose()
    End Sub

    Private Sub txtSenha_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSenha.KeyPress
        ' Only "D" filters keys and confirms on Enter; the result of so_numeros_dev decides
        ' whether the key is discarded. In virtual mode the field is read-only.
        If VariaveisPublicas.stLoja.tiposenha = "D" Then
            e.Handled = Rotinas.so_numeros_dev(e, txtSenha, False)
            If e.KeyChar = Convert.ToChar(Keys.Enter) Then
                If confirma_direta() Then
                    If LookUpEdit1.Text = "VELMEREX" And VariaveisPublicas.wn_registrocliente <= 2999999 And VariaveisPublicas.stLoja.computador <> "LORDANORSIS" Then
                        wl_contrasenha = False
                        Call frmSenhaVelmerex.ShowDialog()
                        If wl_contrasenha Then
                            VariaveisPublicas.stUsuario.confirma = True
                            Me.Dispose()
                        End If
                    Else
                        VariaveisPublicas.stUsuario.confirma = True
                        Me.Dispose()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Clears the entry so the key sequence can be started again.
        txtSenha.Text = ""
    End Sub
End Class
End Namespace
