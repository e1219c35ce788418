' Displays stNFCe.arquivoINI in txtCompleto on load; the exit link disposes the form without
' writing any edits back.
Namespace DalreNix
Public Class frmNFCeACBrINI

    Private Sub frmNFCeACBrINI_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtCompleto.Text = stNFCe.arquivoINI

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
End Namespace
