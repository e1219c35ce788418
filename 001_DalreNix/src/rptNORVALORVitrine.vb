' Declares a DevExpress report class with three BeforePrint handlers; their bodies are empty, so
' none sets e.Cancel or changes the sender, and printing proceeds unchanged.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Namespace DalreNix
Public Class rptNORVALORVitrine

    Private Sub lblPrecoPor_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs)

    End Sub

    Private Sub lblPreco_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs)

    End Sub

    Private Sub XrLabel2_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs)
    End Sub


End Class
End Namespace
