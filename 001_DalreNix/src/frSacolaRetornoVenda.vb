' Shows the bag's total value (two decimals) and quantity read from frmSacolaRetorno, and reports
' the user's confirmation back through that form's wl_confirmasacola flag.
Namespace DalreNix
Public Class frSacolaRetornoVenda

    Private Sub frSacolaRetornoVenda_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lblValor.Text = Format(frmSacolaRetorno.wn_valortotal, "n2")
        lblQtd.Text = Format(frmSacolaRetorno.wn_qtdtotal, "n0")

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        frmSacolaRetorno.wl_confirmasacola = True
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Cancel path: disposes without touching wl_confirmasacola, so the caller sees whatever value
    ''' it already had.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        Me.Dispose()

    End Sub
End Class
End Namespace
