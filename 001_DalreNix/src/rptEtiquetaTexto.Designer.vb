Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptEtiquetaTexto
    Inherits XtraReport

    Private Sub InitializeComponent()
        lblLinha1 = rpt_rotulo("lblLinha1", 0, 0, 400, 50, , "etiquetas_outras.marca", 10, True, TextAlignment.MiddleCenter)
        lblLinha2 = rpt_rotulo("lblLinha2", 0, 50, 400, 50, , "etiquetas_outras.modelocurto", 10, , TextAlignment.MiddleCenter)
        lblLinha3 = rpt_rotulo("lblLinha3", 0, 100, 400, 50, , "etiquetas_outras.modelo", 8, , TextAlignment.MiddleCenter)
        Detail = rpt_faixa(Of DetailBand)("Detail", 150, lblLinha1, lblLinha2, lblLinha3)
        Bands.AddRange(New Band() {Detail})
        DataMember = "etiquetas_outras"
        rpt_etiqueta(Me, Detail, 400, 150, 2)
    End Sub

    Friend WithEvents Detail As DetailBand
    Friend WithEvents lblLinha1 As XRLabel
    Friend WithEvents lblLinha2 As XRLabel
    Friend WithEvents lblLinha3 As XRLabel
End Class
End Namespace
