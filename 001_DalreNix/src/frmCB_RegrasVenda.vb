' Shows the rules of the coupon chosen at sale closing, reading frmFecharVenda.tbCashback at the
' index wn_linhadev returns for frmCB_Validar.GridView2. The type in
' frmFecharVenda.wn_tipocashcupomescolhido picks the text: type 2 is a percentage limited by brand
' and/or category, and any other type is a fixed amount with a minimum purchase. Unlike
' frmCB_Regras, this form loads no tables and reads frmFecharVenda's tbCategoria and tbMarca, so
' those must already be filled.
Imports DevExpress.XtraEditors.Helpers

Namespace DalreNix
Public Class frmCB_RegrasVenda
    Private Sub frmCB_RegrasVenda_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim categoria$ = ""
        Dim marca$ = ""

        If frmFecharVenda.wn_tipocashcupomescolhido = 2 Then ' Cupom em %

            With frmFecharVenda.tbCashback.Rows(wn_linhadev(frmCB_Validar.GridView2))
                ' Titulo: o desconto
                lblDesconto.Text = "Cupom de " & Format(.Item("vlemissao"), "n0") & "% de Desconto"

                ' Campo texto: marca e/ou categoria
                If IsDBNull(.Item("cod_marca")) And IsDBNull(.Item("cod_categoria")) Then
                    lblTexto.Text = "Válido para qualquer produto."
                Else
                    ' The both-null case was handled above, so only the category code is set here.
                    If IsDBNull(.Item("cod_marca")) Then
                        categoria = find_dataset(frmFecharVenda.tbCategoria, "codigo", "descricao", .Item("cod_categoria"))
                        lblTexto.Text = "Válido para produtos da categoria " & categoria & "."
                    Else
                        If IsDBNull(.Item("cod_categoria")) Then
                            marca = find_dataset(frmFecharVenda.tbMarca, "codigo", "descricao", .Item("cod_marca"))
                            lblTexto.Text = "Válido para produtos da marca " & marca & "."
                        Else
                            marca = find_dataset(frmFecharVenda.tbMarca, "codigo", "descricao", .Item("cod_marca"))
                            categoria = find_dataset(frmFecharVenda.tbCategoria, "codigo", "descricao", .Item("cod_categoria"))
                            lblTexto.Text = "Válido para produtos da marca " & marca & ", categoria " & categoria & "."
                        End If
                    End If
                End If
            End With

        Else ' Cupom em valor fixo

            ' For example, vlemissao 20 and compraminima 100 give "Cupom de R$ 20.00" and a
            ' minimum of 100.00, with the current culture's separators.
            With frmFecharVenda.tbCashback.Rows(wn_linhadev(frmCB_Validar.GridView2))
                ' Titulo: o desconto
                lblDesconto.Text = "Cupom de R$ " & Format(.Item("vlemissao"), "n2")

                ' Campo texto
                lblTexto.Text = "Válido para compras a partir de R$ " & Format(.Item("compraminima"), "n2")

            End With

        End If

    End Sub

End Class
End Namespace
