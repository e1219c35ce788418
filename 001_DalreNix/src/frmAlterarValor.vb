' Modal dialog that replaces the unit price of the order line selected in frmPedidoCliente's
' GridView1. On load it caches that row's quantity and rounded price. On confirm it compares the
' typed value with the original. A price cut on a positive-quantity line needs a supervisor login
' through frmTecladoVirtual, and so does a raise on any other line unless the store setting is 2.
' The new price is then written back to the row with the discount zeroed.
Imports System.Data.SqlClient

Namespace DalreNix
Public Class frmAlterarValor

    Private wn_qtde As Integer = 0

    Private wn_valororiginal As Single = 0

    ''' <summary>
    ''' Adding this class style to CreateParams disables the window's close button, so the dialog is
    ''' left through cmdCancela or cmdConfirma.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON = &H200

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim myCp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmAlterarValor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The row index comes from wn_linhadev on the grid; the same lookup is repeated when
        ' saving, so the selection must stay put.
        With My.Forms.frmPedidoCliente.DsVenda.pedidovenda.Rows(wn_linhadev(My.Forms.frmPedidoCliente.GridView1))

            wn_qtde = .Item("qtd")

            wn_valororiginal = Math.Round(.Item("preco"), 2)

        End With

        lblSaldo.Text = "R$ " & Format(wn_valororiginal, "n2")

        CalcEdit2.Value = Decimal.Zero

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        Dim ln_autorizacao As Object = retorna_variavel_int("loja", "AlteraPrecoTroca", "", 0)

        ' A setting of -1 is treated as 1; only the value 2 changes behaviour further down.
        If ln_autorizacao = -1 Then

            ln_autorizacao = 1

        End If

        ' Rounding before the comparison makes, for example, 10.004 against an original of 10.00
        ' count as no change.
        CalcEdit2.Value = Math.Round(CalcEdit2.Value, 2)

        If wn_valororiginal = Convert.ToSingle(CalcEdit2.Value) Then

            mensagem("Atenção!", "Não foi feita nenhuma alteração.")

            CalcEdit2.Focus()

            Return

        End If

        ' Positive quantity: a lower price needs a supervisor, while a higher price is accepted
        ' directly.
        If wn_qtde > 0 Then

            If wn_valororiginal > Convert.ToSingle(CalcEdit2.Value) Then

                If confirma("Atenção!", "Alteração de valor não permitida. Vai utilizar senha de Supervisor ?") Then

                    ' confirma is reset so that only the keypad dialog can set it True; closing
                    ' that dialog without a valid login aborts the change.
                    stUsuario.confirma = False

                    stUsuario.cod_tipo_maximo = 40

                    stUsuario.permitecancelar = True

                    My.Forms.frmTecladoVirtual.ShowDialog()

                    If Not stUsuario.confirma Then

                        CalcEdit2.Focus()

                        Return

                    End If

                Else

                    CalcEdit2.Focus()

                    Return

                End If

            End If

        Else

            ' Zero or negative quantity with setting 2 accepts any value unchecked.
            If ln_autorizacao = 2 Then


            Else

                If wn_valororiginal < Convert.ToSingle(CalcEdit2.Value) Then

                    If confirma("Atenção!", "Alteração de valor não permitida. Vai utilizar senha de Supervisor ?") Then

                        stUsuario.confirma = False

                        stUsuario.cod_tipo_maximo = 40

                        stUsuario.permitecancelar = True

                        My.Forms.frmTecladoVirtual.ShowDialog()

                        If Not stUsuario.confirma Then

                            CalcEdit2.Focus()

                            Return

                        End If

                    Else

                        CalcEdit2.Focus()

                        Return

                    End If

                End If

            End If

        End If

        With My.Forms.frmPedidoCliente.DsVenda.pedidovenda.Rows(wn_linhadev(My.Forms.frmPedidoCliente.GridView1))

            .Item("desconto") = 0

            .Item("preco") = CalcEdit2.Value

            .Item("precovenda") = CalcEdit2.Value

            ' AcceptChanges marks the edited row as unchanged in the dataset.
            .AcceptChanges()

        End With

        Me.Dispose()

    End Sub

End Class
End Namespace
