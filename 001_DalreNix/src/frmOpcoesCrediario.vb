' Each flow button first checks Rotinas.valida_entrada_caixa, resets the shared stCliente and
' stCrediario state, then opens frmCredContratoOuCPF and opens the next form only if that dialog
' left stCliente.confirma True.
Namespace DalreNix
Public Class frmOpcoesCrediario
    Private Sub SimpleButton31_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton31.Click


        If Rotinas.valida_entrada_caixa = False Then Exit Sub


        ' Resetting first stops a stale confirmation or customer code from an earlier lookup from
        ' opening the next form.
        stCliente.confirma = False
        stCliente.codigo = 0
        stCrediario.consultaacordo = False
        frmCredContratoOuCPF.ShowDialog()


        If stCliente.confirma Then
            frmCredReceberParcela.ShowDialog()
        End If

    End Sub
    Private Sub SimpleButton30_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton30.Click
        If Rotinas.valida_entrada_caixa = False Then Exit Sub

        stCliente.confirma = False
        stCliente.codigo = 0
        ' This is the only difference from SimpleButton31_Click's lookup.
        stCrediario.consultaacordo = True
        frmCredContratoOuCPF.ShowDialog()

        If stCliente.confirma Then
            frmCredEfetivarAcodo.ShowDialog()
        End If


    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        frmClientesCrediario.ShowDialog()
    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click

        ' Dispose closes and releases the form instead of just hiding it.
        Me.Dispose()
    End Sub
End Class
End Namespace
