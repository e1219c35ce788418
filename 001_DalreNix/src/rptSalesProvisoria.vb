Namespace DalreNix
' Sales provisional label: "R$" (lblReais) and the bare price.
Public Class rptSalesProvisoria
    Inherits rptEtiquetaProduto

    Public Sub New()
        PrecoUnico(lblPrecoUnico, "precousar3")
    End Sub

End Class
End Namespace
