Imports DevExpress.XtraReports.UI

Namespace DalreNix
' Paraiso large label; lblRodapeTroca is its exchange footer.
Public Class rptParaisoGR
    Inherits rptEtiquetaProduto

    Public Sub New()
        lblTroca.Text = "Troca somente com esta etiqueta. PRAZO 30 DIAS."
    End Sub

    Friend ReadOnly Property lblRodapeTroca As XRLabel
        Get
            Return lblTroca
        End Get
    End Property

End Class
End Namespace
