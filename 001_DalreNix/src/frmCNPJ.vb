' Asks for a CNPJ and, on confirmation, stores it in stCupomFiscal, or clears the stored value
' when SimpleButton6 is clicked; either way the form disposes itself.
Namespace DalreNix
Public Class frmCNPJ

    Private Sub frmCNPJ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtCNPJ.Text = ""
    End Sub


    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Dim vCNPJ As String = ""

        If Not IsDBNull(txtCNPJ.Text) Then vCNPJ = Trim(txtCNPJ.Text)

        If vCNPJ = "" Then
            mensagem("Atenção!", "Informe o CNPJ.")
            txtCNPJ.Focus() : Exit Sub
        End If

        ' Valida_CNPJ gets the trimmed text, so leading or trailing spaces never cause a
        ' rejection.
        If Not Valida_CNPJ(vCNPJ) Then
            mensagem("Atenção!", "CNPJ inválido.")
            txtCNPJ.Focus() : Exit Sub
        End If

        ' Reached only after both checks pass, and the CNPJ and pessoa are set together here.
        stCupomFiscal.cpf = vCNPJ : stCupomFiscal.pessoa = 2
        Dispose()

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Only cpf is cleared here, and pessoa keeps whatever value it already had.
        stCupomFiscal.cpf = ""
        Dispose()
    End Sub

End Class
End Namespace
