' Lets the user choose a starting number or cancel, and leaves the answer in the module-level
' stEtiqueta. Each numbered button sets confirma to True and inicio to the integer in its own
' caption. cmdConfirma sets inicio to 1, and SimpleButton22 sets confirma to False. Each handler
' then disposes the form. No DialogResult is set, so the choice travels only through stEtiqueta,
' which outlives the disposed form, and the title-bar close box is disabled so the user leaves
' through these handlers.
Namespace DalreNix
Public Class frmEscolherEtiqueta
    'Definindo constante com o valor do botão 
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' Without this, closing from the title bar would run none of the handlers below, and
    ''' stEtiqueta would keep whatever confirma and inicio it held before.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            'pegando o parametro "CreateParams" do windows e colocando na variavel "myCp"
            Dim myCp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            'dando o "or" do valor da constante que representa o botão com o estilo de classe do windows
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            'retorna o estilo na aplicação
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' On the cancel path inicio is left untouched, so its value carries no meaning after this
    ''' click and only confirma False reflects it.
    ''' </summary>
    Private Sub SimpleButton22_Click(sender As Object, e As EventArgs) Handles SimpleButton22.Click
        stEtiqueta.confirma = False
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Confirms with a fixed start of 1, whatever any caption says.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = 1
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' inicio comes from the caption, e.g. Text "7" gives 7. Because confirma is set before CInt
    ''' runs, a non-numeric caption throws InvalidCastException with confirma already True and the
    ''' form still open.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton1.Text)
        ' Dispose destroys the form, so calling ShowDialog on this same instance again would throw
        ' ObjectDisposedException, and each use needs a fresh instance.
        Me.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton2.Text)
        Me.Dispose()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton3.Text)
        Me.Dispose()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton4.Text)
        Me.Dispose()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton5.Text)
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Same pattern as SimpleButton1: the button's caption, not its name, decides inicio.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton7.Text)
        Me.Dispose()
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton8.Text)
        Me.Dispose()
    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton9.Text)
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' This handler sits after SimpleButton9, but its Handles clause, not its place in the source,
    ''' ties it to SimpleButton6.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton6.Text)
        Me.Dispose()
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton10.Text)
        Me.Dispose()
    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton11.Text)
        Me.Dispose()
    End Sub

    Private Sub SimpleButton12_Click(sender As Object, e As EventArgs) Handles SimpleButton12.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton12.Text)
        Me.Dispose()
    End Sub

    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles SimpleButton13.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton13.Text)
        Me.Dispose()
    End Sub

    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton14.Text)
        Me.Dispose()
    End Sub

    Private Sub SimpleButton15_Click(sender As Object, e As EventArgs) Handles SimpleButton15.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton15.Text)
        Me.Dispose()
    End Sub

    Private Sub SimpleButton16_Click(sender As Object, e As EventArgs) Handles SimpleButton16.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton16.Text)
        Me.Dispose()
    End Sub

    Private Sub SimpleButton17_Click(sender As Object, e As EventArgs) Handles SimpleButton17.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton17.Text)
        Me.Dispose()
    End Sub

    Private Sub SimpleButton18_Click(sender As Object, e As EventArgs) Handles SimpleButton18.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton18.Text)
        Me.Dispose()
    End Sub

    Private Sub SimpleButton19_Click(sender As Object, e As EventArgs) Handles SimpleButton19.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton19.Text)
        Me.Dispose()
    End Sub

    Private Sub SimpleButton20_Click(sender As Object, e As EventArgs) Handles SimpleButton20.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton20.Text)
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' This is the last numbered handler, and like the others it relies on its caption being an
    ''' integer.
    ''' </summary>
    Private Sub SimpleButton21_Click(sender As Object, e As EventArgs) Handles SimpleButton21.Click
        stEtiqueta.confirma = True
        stEtiqueta.inicio = CInt(SimpleButton21.Text)
        Me.Dispose()
    End Sub


End Class
End Namespace
