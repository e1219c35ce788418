Namespace DalreNix
' Second check for VELMEREX at a customer's store: the vendor's admin service gives the
' counter-password for the random number shown (webvelmerex_auxiliarsenha).
Public Class frmSenhaVelmerex
    Private wn_auxsenha As Integer

    Private Sub frmSenhaVelmerex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Randomize()
        wn_auxsenha = CInt(Int(Rnd() * 900000)) + 100000
        lblDesafio.Text = "Desafio: " & wn_auxsenha
        txtSenha.Text = ""
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim wc_contrasenha As String = ""
        Try
            Dim webADM As New webAdmLordaNor.AdmServiceNVSoapClient
            webADM.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebVelmerex)
            wc_contrasenha = webADM.webvelmerex_auxiliarsenha(wn_wregcliente, wn_auxsenha)
        Catch ex As Exception
            erro_comum(ex.Message)
            Exit Sub
        End Try
        If wc_contrasenha = "" Or Trim(txtSenha.Text) <> wc_contrasenha Then
            mensagem("Login", "Contra-senha inválida.")
            txtSenha.Text = ""
            txtSenha.Focus()
            Exit Sub
        End If
        frmTecladoVirtual.wl_contrasenha = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
