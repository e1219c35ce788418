Imports DevExpress.XtraReports.UI

Namespace DalreNix
' A4 sheet of 3 x 7 product labels.
Public Class rptEtiquetaA4x3x7
    Inherits rptEtiquetaProduto

    Public Sub New()
        rpt_etiqueta(Me, Detail, 630, 424, 3, 20, 2970)
    End Sub

    Friend ReadOnly Property XrLabel8 As XRLabel
        Get
            Return lblPreco
        End Get
    End Property

    Friend ReadOnly Property XrLabel9 As XRLabel
        Get
            Return lblPrecoPor
        End Get
    End Property

End Class
End Namespace
