' Takes an NSU from the user and returns it through the shared stEscolherForma fields, then
' disposes the form. Enter or cmdConfirma store a non-blank value and set confirmaNSU to True,
' while SimpleButton6 clears NSU and sets it to False.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Namespace DalreNix
Public Class frmSolicitarNSU
    Private Sub frmSolicitarNSU_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextEdit1.Text = ""
        chkNSUAlfa.Checked = False
    End Sub
    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        ' Unless alphanumeric NSUs are allowed, so_numeros_dev's result becomes e.Handled and
        ' decides whether the key is dropped.
        If Not chkNSUAlfa.Checked Then
            e.Handled = so_numeros_dev(e, TextEdit1, False)
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            ' The form closes only when validation passes.
            If confirma_nsu() Then
                Me.Dispose()
            End If
        End If
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If confirma_nsu() Then
            Me.Dispose()
        End If
    End Sub
    Function confirma_nsu() As Boolean
        ' After trimming, an entry of only spaces counts as empty.
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe o NSU.")
            TextEdit1.Focus()
            Return False
        End If
        stEscolherForma.NSU = TextEdit1.Text
        stEscolherForma.confirmaNSU = True
        Return True
    End Function
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Clearing both fields keeps an earlier confirmed NSU from being read after a cancel.
        stEscolherForma.NSU = ""
        stEscolherForma.confirmaNSU = False
        Me.Dispose()
    End Sub
End Class
End Namespace
