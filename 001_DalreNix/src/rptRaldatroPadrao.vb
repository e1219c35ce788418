Imports DevExpress.XtraReports.UI

Namespace DalreNix
' Raldatro label: lblNome1 title, lblPreco1 its single price, lblData1 the date.
Public Class rptRaldatroPadrao
    Inherits rptEtiquetaProduto

    Public Sub New()
        PrecoUnico(lblPrecoUnico)
    End Sub

    Friend ReadOnly Property lblPreco1 As XRLabel
        Get
            Return lblPrecoUnico
        End Get
    End Property

End Class
End Namespace
