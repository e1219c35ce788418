' Dialog that stores the user's choice in stTEF.CancelarProcessamentoPix, True for cancel and
' False for continue, then disposes itself. CreateParams adds the Win32 CS_NOCLOSE class style,
' disabling the window's close button so one of the two buttons must be used.
Namespace DalreNix
Public Class frmPixCancelarProcessamento
    Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub cmdContinuar_Click(sender As Object, e As EventArgs) Handles cmdContinuar.Click
        stTEF.CancelarProcessamentoPix = False
        Me.Dispose()
    End Sub

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        stTEF.CancelarProcessamentoPix = True
        Me.Dispose()
    End Sub
End Class
End Namespace
