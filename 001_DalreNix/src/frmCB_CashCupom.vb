' Offers up to three choice buttons plus cmd0, records the clicked button's number in
' stCashback.escolhacashcupom, then disposes the form so the caller can read that value.
Namespace DalreNix
Public Class frmCB_CashCupom

    Private Sub frmCB_CashCupom_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.cmd1.Visible = True
        Me.cmd2.Visible = True
        Me.cmd3.Visible = True

        ' The two digits of the code name the buttons kept visible, so 12 hides cmd3; any other
        ' value leaves all three shown.
        Select Case frmFecharVenda.wn_opcoescashcupom
            Case 12
                Me.cmd3.Visible = False
            Case 13
                Me.cmd2.Visible = False
            Case 23
                Me.cmd1.Visible = False
        End Select

    End Sub

    Private Sub cmd1_Click(sender As Object, e As EventArgs) Handles cmd1.Click
        stCashback.escolhacashcupom = 1
        Me.Dispose()
    End Sub

    Private Sub cmd2_Click(sender As Object, e As EventArgs) Handles cmd2.Click
        stCashback.escolhacashcupom = 2
        Me.Dispose()
    End Sub

    Private Sub cmd3_Click(sender As Object, e As EventArgs) Handles cmd3.Click
        stCashback.escolhacashcupom = 3
        Me.Dispose()
    End Sub

    Private Sub cmd0_Click(sender As Object, e As EventArgs) Handles cmd0.Click
        ' cmd0 is never hidden and stores 0.
        stCashback.escolhacashcupom = 0
        Me.Dispose()
    End Sub
End Class
End Namespace
