' Loads stNFCe.NFCeVelmerexINI into txtCompleto for editing; confirming writes the text back and
' sets NFCeVelmerexConfirma, while exiting after a prompt clears that flag.
Namespace DalreNix
Public Class frmNFCeVelmerexINI

    Private Sub frmNFCeVelmerexINI_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtCompleto.Text = stNFCe.NFCeVelmerexINI
    End Sub

    Private Sub navConfirmar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConfirmar.LinkClicked
        ' Both the flag and the edited text are stored before Dispose, so they are already set
        ' when the form closes.
        stNFCe.NFCeVelmerexConfirma = True
        stNFCe.NFCeVelmerexINI = txtCompleto.Text
        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        ' Declining leaves the form open and NFCeVelmerexConfirma unchanged.
        If Not confirma("Cancelar", "Deseja cancelar o processo de emissão desta NFC-e?") Then Exit Sub


        ' The INI text is left as it was; only the flag records the cancellation.
        stNFCe.NFCeVelmerexConfirma = False
        Me.Dispose()
    End Sub
End Class
End Namespace
