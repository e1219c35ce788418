Namespace DalreNix
' Receipt of a gift voucher's use (frmVP_Usar, frmVP_Saldo): valor is the balance left, no new voucher.
Public Class rptPresenteUso
    Inherits rptValeTrocaUso

    Public Sub New()
        lblTitulo.Text = "COMPROVANTE DE UTILIZAÇÃO" & vbCrLf & "VALE PRESENTE"
        lblCapValor.Text = "Saldo:"
        Detail.Visible = False
    End Sub

End Class
End Namespace
