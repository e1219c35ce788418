' Lets the user pick how many labels to print per row of the panel form's shared tbEtiquetas
' table, which is edited here in place. Confirming keeps only rows with a nonzero quantity, and
' cancelling empties the table. For example, quantities 0, 3 and null leave only the row with 3.
Namespace DalreNix
Public Class frmRecebimentoSemPedidoEtiquetas

    Private Sub frmRecebimentoSemPedidoEtiquetas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SpqtdetiquetasBindingSource.DataSource = frmRecebimentoSemPedidoPainel.tbEtiquetas
    End Sub

    Private Sub navEscolhidas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEscolhidas.LinkClicked
        ' Commits the grid's pending cell edit so the last typed quantity is seen by the check.
        SpqtdetiquetasBindingSource.EndEdit()
        If verifica_existe_etiqueta() = False Then Exit Sub
        reduz_tabela_impressao()
        Me.Dispose()
    End Sub
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        ' Empties the shared table, so no labels remain chosen.
        frmRecebimentoSemPedidoPainel.tbEtiquetas.Rows.Clear()
        Me.Dispose()
    End Sub

    Function verifica_existe_etiqueta() As Boolean
        'ONDE ESCOLHA O USUARIO NÃO TEMOS NENHUMA QUANTIDADE PREENCHIDA
        verifica_existe_etiqueta = False

        Dim i As Integer
        Dim dr As DataRow
        For i = 0 To frmRecebimentoSemPedidoPainel.tbEtiquetas.Rows.Count - 1

            dr = frmRecebimentoSemPedidoPainel.tbEtiquetas.Rows(i)
            ' Nulls are written back as 0 so the comparison below works.
            If IsDBNull(dr("qtdimprimir")) Then dr("qtdimprimir") = 0
            If dr("qtdimprimir") <> 0 Then
                verifica_existe_etiqueta = True : Exit For
            End If

            dr = Nothing
        Next

        If verifica_existe_etiqueta = False Then Rotinas.mensagem("Atenção!", "Escolha as quantidades para impressão.")

    End Function

    Function reduz_tabela_impressao() As Boolean
        reduz_tabela_impressao = True
        Dim i As Integer
        Dim dr As DataRow

        ' Walking backwards keeps the remaining indices valid when Delete removes a row.
        For i = frmRecebimentoSemPedidoPainel.tbEtiquetas.Rows.Count - 1 To 0 Step -1

            dr = frmRecebimentoSemPedidoPainel.tbEtiquetas.Rows(i)
            If IsDBNull(dr("qtdimprimir")) Then dr("qtdimprimir") = 0
            If dr("qtdimprimir") = 0 Then dr.Delete()

            dr = Nothing
        Next
        ' Removes rows still marked deleted, leaving only rows with a quantity.
        frmRecebimentoSemPedidoPainel.tbEtiquetas.AcceptChanges()
    End Function

End Class
End Namespace
