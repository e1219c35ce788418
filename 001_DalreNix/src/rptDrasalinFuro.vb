Namespace DalreNix
' Drasalin punched tag, one at a time.
Public Class rptDrasalinFuro
    Inherits rptDrasalinLisa

    Public Sub New()
        rpt_etiqueta(Me, Detail, 400, 340)
    End Sub

End Class
End Namespace
