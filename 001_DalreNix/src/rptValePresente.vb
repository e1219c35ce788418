Namespace DalreNix
' Gift voucher (frmVP_Vender, frmVP_Recarga, frmVP_Saldo): the voucher layout, lblRecarga captioning a top-up.
Public Class rptValePresente
    Inherits rptValeTroca

    Public Sub New()
        lblTitulo.Text = "VALE PRESENTE"
    End Sub

End Class
End Namespace
