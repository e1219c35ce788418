' Payment calculator dialog: for an amount and installment count, it lists every payment method
' from frmFecharVenda.tbVendaPagto that has a nonzero discount, showing each one's discounted
' total and installment value. The list is rebuilt on load and whenever the amount or count
' changes. Confirming copies the selected row into stEscolherForma and closes the form. Cancelling
' closes it without setting confirma.
Imports DevExpress.XtraNavBar

Namespace DalreNix
Public Class frmCalcularPagamento

    Private Sub frmCalcularPagamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        calValor.EditValue = frmFecharVenda.wn_valorinicial
        spQtd.Value = 1

        calcular_formas()
        ' Any nonzero count hides the confirm link, so once pagto_venda already holds payments the
        ' dialog only shows the calculation.
        If frmFecharVenda.DsCaixa.pagto_venda.Rows.Count Then
            navConfirma.Visible = False
        Else
            navConfirma.Visible = True
        End If

    End Sub


    Function calcular_formas() As Boolean
        DsVenda.calcular_pagamento.Rows.Clear()
        For i As Integer = 0 To frmFecharVenda.tbVendaPagto.Rows.Count - 1
            ' Methods with no discount are left out of the list entirely.
            If frmFecharVenda.tbVendaPagto.Rows(i)("descontoforma") <> 0 Then
                DsVenda.calcular_pagamento.Rows.Add()
                With DsVenda.calcular_pagamento.Rows(DsVenda.calcular_pagamento.Rows.Count - 1)
                    .Item("forma") = frmFecharVenda.tbVendaPagto.Rows(i)("descricao")
                    .Item("descontoforma") = frmFecharVenda.tbVendaPagto.Rows(i)("descontoforma")
                    .Item("descontoacumulado") = frmFecharVenda.tbVendaPagto.Rows(i)("descontoacumulado")
                    ' Example: amount 200 with a 10% discount gives 200 * 0.9 = 180.00. With 3
                    ' installments each parcela is 60.00. Because each installment is rounded
                    ' separately, 100 / 3 gives 33.33 and the parcels may not add up exactly to
                    ' valor.
                    .Item("valor") = Math.Round(calValor.EditValue * (1 - (frmFecharVenda.tbVendaPagto.Rows(i)("descontoforma") / 100)), 2)
                    .Item("parcela") = Math.Round(.Item("valor") / spQtd.Value, 2)
                    .Item("codigo") = frmFecharVenda.tbVendaPagto.Rows(i)("codigo")
                    .Item("cod_grupo") = frmFecharVenda.tbVendaPagto.Rows(i)("cod_grupo")
                    .Item("idpagto") = frmFecharVenda.tbVendaPagto.Rows(i)("idpagto")
                End With
            End If
        Next
        Return True
    End Function

    Private Sub calValor_EditValueChanged(sender As Object, e As EventArgs) Handles calValor.EditValueChanged
        calcular_formas()
    End Sub

    Private Sub spQtd_EditValueChanged(sender As Object, e As EventArgs) Handles spQtd.EditValueChanged
        calcular_formas()
    End Sub

    Private Sub navConfirma_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navConfirma.LinkClicked
        If linha_valida(GridView1) = False Then Return

        With DsVenda.calcular_pagamento.Rows(wn_linhadev(GridView1))
            ' A method whose discount cannot stack is refused when the original order already
            ' carries a discount.
            If frmFecharVenda.wl_pedidooriginaltemdesconto And .Item("descontoacumulado") = False Then
                mensagem("Atenção!", "Desconto desta forma de pagamento não permitido com desconto no pedido.")
                Exit Sub
            End If
            stEscolherForma.confirma = True
            stEscolherForma.IDforma = .Item("idpagto")
            stEscolherForma.cod_forma = .Item("codigo")
            stEscolherForma.cod_grupo = .Item("cod_grupo")
            stEscolherForma.valor = calValor.Value
            stEscolherForma.parcelas = spQtd.Value
            stEscolherForma.descontoforma = .Item("descontoforma")
            stEscolherForma.descontoacumulado = .Item("descontoacumulado")

            ' valor diferente informado caso de aplicar desconto.
            If calValor.Value <> frmFecharVenda.wn_valorinicial Then
                ' The typed amount is treated as already discounted, so the gross value is
                ' recovered from it. Example: initial 200, typed 171 and 10% discount give 171 /
                ' 0.9 = 190, so the stored difference is 10.00.
                Dim descperc As Single = 1 - (.Item("descontoforma") / 100)
                Dim total As Single = calValor.Value / descperc
                stEscolherForma.valordiferenteinformado = frmFecharVenda.wn_valorinicial - total
                stEscolherForma.valordiferenteinformado = Math.Round(stEscolherForma.valordiferenteinformado, 2)
            End If

        End With
        Me.Dispose()
    End Sub

    Private Sub navCancelar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        Me.Dispose()
    End Sub
End Class
End Namespace
