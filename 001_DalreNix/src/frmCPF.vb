' A modal dialog at the close of a sale asks whether the receipt carries the customer's CPF, a
' CNPJ picked through a second dialog, or no document. It reports the choice back only through the
' shared objects stCupomFiscal, stFecharVenda and stNFCe, then disposes itself. Load seeds the
' tiles from stFecharVenda. The confirm tile and Enter in the CPF box both run valida_confirma and
' then write the same flags. A configured letter key can instead close the dialog as another kind
' of receipt.
Namespace DalreNix
Public Class frmCPF

    Private Sub frmCPF_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The confirm tile's caption comes from shared state, so the caller sets its label.
        tilConfirma.Text = stCupomFiscal.botaoconfirma
        ' A codpessoa of 1 means the sale already has a CPF, so it is preloaded and focused;
        ' otherwise the dialog opens in the no-CPF state.
        If stFecharVenda.codpessoa = 1 Then
            tilCPF.Checked = True
            tilSemCPF.Checked = False
            fraCPF.Visible = True
            fraCPF.Text = "CPF"
            txtCPF.Text = stFecharVenda.cpfcnpj
            txtCPF.Visible = True
            txtCPF.Focus()
        Else
            tilCPF.Checked = False
            tilSemCPF.Checked = True
            fraCPF.Visible = True
            fraCPF.Text = ""
            txtCPF.Visible = False
            txtCPF.Text = ""
        End If

        chkCupomTroca.Checked = False

        chkNFCeVelmerex.Visible = False
        chkNFCeVelmerex.Checked = False
        If stUsuario.descricao = "VELMEREX" Then
            chkNFCeVelmerex.Visible = True
        End If

        txtCPF.Visible = tilCPF.Checked
        lblCNPJ.Visible = False
        lblCNPJ.Text = ""

        ' From a fixed year on, this hides the frame's first custom header button; custom header
        ' buttons are what raise fraCPF_CustomButtonClick.
        If Year(Today) >= 2026 Then fraCPF.CustomHeaderButtons.Item(0).Properties.Visible = False

    End Sub

    Private Sub tilCPF_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles tilCPF.ItemClick

        txtCPF.Visible = True
        lblCNPJ.Visible = False
        lblCNPJ.Text = ""
        tilCPF.Checked = True
        tilSemCPF.Checked = False
        fraCPF.Visible = True
        fraCPF.Text = "CPF"
        ' When the sale had a CPF, switching back from no-CPF shows it again; otherwise the box
        ' starts blank.
        txtCPF.Text = IIf(stFecharVenda.codpessoa = 1, stFecharVenda.cpfcnpj, "")
        txtCPF.Visible = True

    End Sub

    Private Sub tilSemCPF_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles tilSemCPF.ItemClick

        tilCPF.Checked = False
        tilSemCPF.Checked = True
        fraCPF.Visible = True
        fraCPF.Text = ""
        txtCPF.Visible = False
        txtCPF.Text = ""
        lblCNPJ.Visible = False
        lblCNPJ.Text = ""
        ' Clearing here keeps a CPF already held in shared state from going onto a receipt the
        ' user marked as having none.
        stCupomFiscal.cpf = ""

    End Sub

    Private Sub TileItem6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles tilConfirma.ItemClick

        ' On failure the dialog stays open, because valida_confirma has already shown its message
        ' and moved focus.
        If valida_confirma() = False Then Exit Sub

        stCupomFiscal.confirma = True
        stCupomFiscal.cupomtroca = chkCupomTroca.Checked

        ' This is reset first so an earlier value cannot carry over. It becomes True only for the
        ' VELMEREX user with the box checked.
        stNFCe.NFCeVelmerex = False
        If stUsuario.descricao = "VELMEREX" Then
            If chkNFCeVelmerex.Checked Then stNFCe.NFCeVelmerex = True
        End If

        ' Dispose closes the form, so callers see the result only through the shared fields set
        ' above.
        Dispose()

    End Sub

    ''' <summary>
    ''' The certificate expiry check runs first, so no path confirms with an expired certificate. A
    ''' non-empty lblCNPJ means a CNPJ was already chosen, and the CPF checks are skipped. With no
    ''' CPF tile checked, nothing is stored. Otherwise only a trimmed CPF that passes Valida_CPF is
    ''' written to stCupomFiscal.cpf.
    ''' </summary>
    Public Function valida_confirma() As Boolean

        Dim _cpfcnpj As String = ""

        If stNFCe.validadePFX < Today Then
            erro_comum("Validade do Certificado Digital expirou em " & Format(stNFCe.validadePFX, "d") & "." & vbCrLf & vbCrLf & "Não é possivel emitir NFC-e.")
            Return False
        End If

        If lblCNPJ.Text = "" Then
            If tilCPF.Checked = True Then

                ' pessoa is set before the checks, so it stays 1 even when validation then fails.
                stCupomFiscal.pessoa = 1

                If IsDBNull(txtCPF.Text) = False Then _cpfcnpj = Trim(txtCPF.Text)
                If _cpfcnpj = "" Then
                    mensagem("Atenção!", "Informe o CPF.")
                    txtCPF.Focus()
                    Return False
                End If

                If Valida_CPF(_cpfcnpj) = False Then
                    mensagem("Atenção!", "CPF inválido.")
                    txtCPF.Focus()
                    Return False
                End If

                stCupomFiscal.cpf = _cpfcnpj

            End If
        End If

        Return True

    End Function

    Private Sub frmCPF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' naoaceitartecla turns off the letter shortcut entirely.
        If stCupomFiscal.naoaceitartecla = True Then Exit Sub

        Dim _tecla As String = ""
        Dim _tecla2 As String = ""

        ' A root value of 9 jumps past every rule and leaves _tecla empty, so no key does
        ' anything.
        If stLoja.diretorio_raiz = 9 Then GoTo prx001

        ' The first two characters pick the rule, and the third is the shortcut letter. For
        ' example, a value beginning "04k" makes K or k always work. "03k" needs a cash-only sale
        ' or a zero total, and "05k" needs cash-and-debit only or a zero total.
        Select Case Mid(wc_diretorioraiz, 1, 2)

            Case "03"
                If stFecharVenda.sotemdinheiro Or stFecharVenda.valortotal = 0 Then
                    _tecla = UCase(Mid(wc_diretorioraiz, 3, 1))
                    _tecla2 = LCase(Mid(wc_diretorioraiz, 3, 1))
                End If

            Case "04"
                _tecla = UCase(Mid(wc_diretorioraiz, 3, 1))
                _tecla2 = LCase(Mid(wc_diretorioraiz, 3, 1))

            Case "05"
                If stFecharVenda.sotemdinheiroedebito Or stFecharVenda.valortotal = 0 Then
                    _tecla = UCase(Mid(wc_diretorioraiz, 3, 1))
                    _tecla2 = LCase(Mid(wc_diretorioraiz, 3, 1))
                End If

            ' When the prefix matches none of these, the same three rules apply using
            ' stLoja.diretorio_raiz and stLoja.letra_raiz instead.
            Case Else

                Select Case stLoja.diretorio_raiz

                    Case 3
                        If stFecharVenda.sotemdinheiro Or stFecharVenda.valortotal = 0 Then
                            _tecla = UCase(stLoja.letra_raiz)
                            _tecla2 = LCase(stLoja.letra_raiz)
                        End If

                    Case 4
                        _tecla = UCase(stLoja.letra_raiz)
                        _tecla2 = LCase(stLoja.letra_raiz)

                    Case 5
                        If stFecharVenda.sotemdinheiroedebito Or stFecharVenda.valortotal = 0 Then
                            _tecla = UCase(stLoja.letra_raiz)
                            _tecla2 = LCase(stLoja.letra_raiz)
                        End If

                End Select

        End Select


prx001:

        ' Both cases of the letter are accepted. The sale is then confirmed as another kind of
        ' receipt, with no CPF, no exchange receipt and no VELMEREX flag.
        If _tecla <> "" Then
            If e.KeyChar = Convert.ToChar(_tecla) Or e.KeyChar = Convert.ToChar(_tecla2) Then

                stFecharVenda.tiposn = True
                stFecharVenda.outrocomprovante = True
                stCupomFiscal.cpf = ""
                stCupomFiscal.confirma = True
                stCupomFiscal.cupomtroca = False

                stNFCe.NFCeVelmerex = False

                Dispose()
            End If
        End If

    End Sub

    Private Sub txtCPF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCPF.KeyPress

        ' Enter in the CPF box behaves exactly like the confirm tile.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then

            If valida_confirma() = False Then Exit Sub

            stCupomFiscal.confirma = True
            stCupomFiscal.cupomtroca = chkCupomTroca.Checked

            stNFCe.NFCeVelmerex = False
            If stUsuario.descricao = "VELMEREX" Then
                If chkNFCeVelmerex.Checked Then stNFCe.NFCeVelmerex = True
            End If

            Dispose()
        End If

    End Sub

    ''' <summary>
    ''' This closes without setting confirma and clears only the exchange-receipt flag.
    ''' </summary>
    Private Sub TileItem7_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem7.ItemClick

        stCupomFiscal.cupomtroca = False
        Dispose()

    End Sub

    Private Sub fraCPF_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraCPF.CustomButtonClick

        ' cpf is emptied before the dialog, so anything frmCNPJ leaves in it afterwards is taken
        ' as the chosen CNPJ.
        stCupomFiscal.pessoa = 1
        stCupomFiscal.cpf = ""
        My.Forms.frmCNPJ.ShowDialog()

        ' An empty result restores the CPF or no-CPF layout that was showing before.
        If stCupomFiscal.cpf = "" Then
            lblCNPJ.Visible = False
            lblCNPJ.Text = ""
            txtCPF.Visible = tilCPF.Checked
            Exit Sub
        End If

        ' A non-empty lblCNPJ is what makes valida_confirma skip CPF validation.
        txtCPF.Visible = False
        lblCNPJ.Visible = True
        lblCNPJ.Text = stCupomFiscal.cpf

    End Sub

End Class
End Namespace
