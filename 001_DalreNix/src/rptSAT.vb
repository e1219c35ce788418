Namespace DalreNix
' SAT sale extract (OutrasFuncoes.imprimir_sat_venda).
Public Class rptSAT
    Inherits rptCupomFiscal

    Public Sub New()
        lblTitulo.Text = "CUPOM FISCAL ELETRÔNICO - SAT"
    End Sub

End Class
End Namespace
