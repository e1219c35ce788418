Namespace DalreNix
Public Class frmXMLCupomTeste

    ' Test mode of the SAT senders: shows the sale XML; Enviar hands the (possibly edited) text back.
    Private Sub frmXMLCupomTeste_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtXML.Text = stCupomFiscal.xmlcupomteste
    End Sub

    Private Sub cmdReenviar_Click(sender As Object, e As EventArgs) Handles cmdReenviar.Click
        stCupomFiscal.xmlcupomteste = txtXML.Text
        stCupomFiscal.xmlcupomtestereinviar = True
        Me.Dispose()
    End Sub

    Private Sub cmdFechar_Click(sender As Object, e As EventArgs) Handles cmdFechar.Click
        stCupomFiscal.xmlcupomtestereinviar = False
        Me.Dispose()
    End Sub

End Class
End Namespace
