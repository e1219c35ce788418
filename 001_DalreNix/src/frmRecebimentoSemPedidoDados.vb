' Collects a document number, value and date for a receipt without an order, and shows the
' caller's tbModeloCor table for editing. Confirming copies the entries into
' frmRecebimentoSemPedido's fields and sets wl_confirma, while cancelling just disposes the form.
Namespace DalreNix
Public Class frmRecebimentoSemPedidoDados
    Private Sub frmRecebimentoSemPedidoDados_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtNota.Text = ""
        CalcEdit1.Value = 0.00
        DateEdit1.DateTime = Today
        ' Binds directly to the caller's table, so grid edits land in that shared table.
        SpatualizarprecoBindingSource.DataSource = frmRecebimentoSemPedido.tbModeloCor
    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        frmRecebimentoSemPedido.wc_nrdocumento = Trim(txtNota.Text)
        frmRecebimentoSemPedido.wn_vldocumento = CSng(CalcEdit1.Value)
        frmRecebimentoSemPedido.wd_dtdocumento = DateEdit1.DateTime
        ' Commits the pending row edit before disposal so the last edited row reaches tbModeloCor.
        SpatualizarprecoBindingSource.EndEdit()
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closes without copying values or touching wl_confirma.
        Me.Dispose()
    End Sub
End Class
End Namespace
