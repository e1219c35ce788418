' Shows the rules of the cashback coupon in frmCB_Exibir.tbCashDesconto at the index wn_linhadev
' returns for GridView2. A percentage coupon (frmCadastroCliente.wn_tipocashcupom = 2) first loads
' the category and brand tables through carregar_tabelas_locais, then names the brand and/or
' category it is limited to. Any other type shows a fixed amount and a minimum purchase and needs
' no tables.
Imports DevExpress.XtraEditors.Helpers

Namespace DalreNix
Public Class frmCB_Regras
    Dim tbCategoria As New DataTable
    Dim tbMarca As New DataTable
    Private Sub frmCB_Regras_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim categoria$ = ""
        Dim marca$ = ""

        If frmCadastroCliente.wn_tipocashcupom = 2 Then ' Cupom em %

            ' If loading fails, the form is disposed before any label is set.
            If Not carregar_tabelas_locais() Then
                Me.Dispose()
                Exit Sub
            End If

            ' For example, vlemissao 15 gives the title "Cupom de 15% de Desconto".
            With frmCB_Exibir.tbCashDesconto.Rows(wn_linhadev(frmCB_Exibir.GridView2))
                ' Titulo: o desconto
                lblDesconto.Text = "Cupom de " & Format(.Item("vlemissao"), "n0") & "% de Desconto"

                ' Campo texto: marca e/ou categoria
                If IsDBNull(.Item("cod_marca")) And IsDBNull(.Item("cod_categoria")) Then
                    lblTexto.Text = "Válido para qualquer produto."
                Else
                    ' At least one code is set here, so a null brand means only the category is
                    ' set; the last branch handles both codes being set.
                    If IsDBNull(.Item("cod_marca")) Then
                        categoria = find_dataset(tbCategoria, "codigo", "descricao", .Item("cod_categoria"))
                        lblTexto.Text = "Válido para produtos da categoria " & categoria & "."
                    Else
                        If IsDBNull(.Item("cod_categoria")) Then
                            marca = find_dataset(tbMarca, "codigo", "descricao", .Item("cod_marca"))
                            lblTexto.Text = "Válido para produtos da marca " & marca & "."
                        Else
                            marca = find_dataset(tbMarca, "codigo", "descricao", .Item("cod_marca"))
                            categoria = find_dataset(tbCategoria, "codigo", "descricao", .Item("cod_categoria"))
                            lblTexto.Text = "Válido para produtos da marca " & marca & ", categoria " & categoria & "."
                        End If
                    End If
                End If
            End With

        Else ' Cupom em valor fixo

            ' There is no lookup here, and "n2" gives two decimals with the current culture's
            ' separators.
            With frmCB_Exibir.tbCashDesconto.Rows(wn_linhadev(frmCB_Exibir.GridView2))
                ' Titulo: o desconto
                lblDesconto.Text = "Cupom de R$ " & Format(.Item("vlemissao"), "n2")

                ' Campo texto
                lblTexto.Text = "Válido para compras a partir de R$ " & Format(.Item("compraminima"), "n2")

            End With

        End If

    End Sub

    ''' <summary>
    ''' Returns True only when both tables come back with rows, and on False the caller disposes the
    ''' form. An exception closes the waiting indicator and shows its message.
    ''' </summary>
    Function carregar_tabelas_locais() As Boolean

        tbCategoria.Rows.Clear()
        tbMarca.Rows.Clear()

        Try

            exibir_aguardando()

            tbCategoria = carrega_cadastro_padrao("categoria", "codigo", "")
            tbMarca = carrega_cadastro_padrao("marca", "codigo", "")

            fechar_aguardando()

            ' Or evaluates both checks, so an empty table on either side fails the load.
            If tb_Vazia(tbCategoria) Or tb_Vazia(tbMarca) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

End Class
End Namespace
