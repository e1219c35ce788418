' Reads a ten-digit ticket code into a text box, validates it, and writes it to the shared
' stComanda structure. Pressing Enter or the confirm button both run confirma_pedido, and the form
' is disposed only when it returns True.
Imports System.Windows.Forms

Namespace DalreNix
Public Class frmBiparComandaNumerica

    Private Sub frmBiparComandaNumerica_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtPedido.Text = ""

    End Sub

    Private Sub txtPedido_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPedido.KeyPress

        e.Handled = so_numeros_dev(e, txtPedido, False)


        If (e.KeyChar = ChrW(Keys.Return)) Then

            If confirma_pedido() Then
                Me.Dispose()
            End If

        End If

    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If confirma_pedido() Then
            Me.Dispose()
        End If

    End Sub

    Public Function confirma_pedido() As Boolean

        Dim nPedido As Long

        txtPedido.Text = Trim(txtPedido.Text)

        ' Empty input returns False without a message, so the form stays open.
        If txtPedido.Text = "" Then
            Return False
        End If

        ' verifica se o código da comanda possui 10 dígitos
        If Len(txtPedido.Text) <> 10 Then
            mensagem("Atenção!", "Código de comanda inválido.")
            Return False
        End If

        nPedido = CLng(txtPedido.Text)
        ' Ten digits can reach 9,999,999,999, so capping at 2,100,000,000 keeps the value below
        ' the Integer maximum and CInt below cannot overflow. Leading zeros count toward the
        ' length, so 0000012345 passes and stores 12345.
        If nPedido > 2100000000 Then
            mensagem("Atenção!", "Código de comanda inválido.")
            Return False
        End If

        stComanda.numeropedido = CInt(txtPedido.Text)
        stComanda.confirma = True

        Return True

    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

End Class
End Namespace
