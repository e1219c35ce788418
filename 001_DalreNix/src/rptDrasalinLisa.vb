Namespace DalreNix
' Drasalin plain tag with a single price.
Public Class rptDrasalinLisa
    Inherits rptEtiquetaProduto

    Public Sub New()
        PrecoUnico(lblPrecoUnico)
    End Sub

End Class
End Namespace
