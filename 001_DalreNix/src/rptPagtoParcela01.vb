Namespace DalreNix
' Instalment payment receipt (frmCredReceberParcela) on dsCrediario's capaparcela, carne01 and formaspagamento.
Public Class rptPagtoParcela01

End Class
End Namespace
