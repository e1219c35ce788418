' Shows a form that loads the "venda_tipo" records and puts each record's description onto the
' three tiles in the tilGrupos group, in row order. If loading fails, the form disposes itself.
' Clicking one of the three tiles writes a fixed code pair and that tile's text into the shared
' stOperacoesCaixa fields, sets confirma True and closes the form. The separate TileItem1 only
' sets confirma False, so callers should read stOperacoesCaixa only after the form closes.
Namespace DalreNix
Public Class frmOperacoesCaixaTipo

    Private tbVendaTipo As New DataTable

    Private Sub frmOperacoesCaixaTipo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If Not carregar_tabelas_locais() Then
            Dispose()
        Else
            ' Row i fills tile i, so tile order follows the order of the returned rows.
            For i = 0 To tbVendaTipo.Rows.Count - 1
                With tbVendaTipo.Rows(i)
                    tilGrupos.Items.Item(i).Text = .Item("descricao")
                End With
            Next
        End If
    End Sub

    Public Function carregar_tabelas_locais() As Boolean

        tbVendaTipo.Rows.Clear()

        Try

            exibir_aguardando()

            tbVendaTipo = carrega_cadastro_padrao_int("venda_tipo", "tipovenda", 0, "codigo", "")

            ' The waiting indicator is closed before any error message appears, in both the normal
            ' and the exception path.
            fechar_aguardando()

            If tb_Vazia(tbVendaTipo) Then

                erro_comum("Não foi possível carregar tabelas locais.")

                Return False

            End If

            ' The count must be exactly 3 because the load loop and the click handlers address
            ' tile indexes 0 to 2.
            If tbVendaTipo.Rows.Count <> 3 Then

                erro_comum("Tabela de Tipos deve conter 3 registros.")

                Return False

            End If

            Return True

        Catch ex As Exception

            fechar_aguardando()

            erro_comum(ex.Message)

            Return False

        End Try

    End Function

    Private Sub til1_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles til1.ItemClick
        stOperacoesCaixa.confirma = True
        ' Each tile sends its own fixed values: til1 sends 4/2, til2 sends 5/1 and til3 sends 6/2.
        stOperacoesCaixa.cod_tipo = 4
        stOperacoesCaixa.tipoes = 2
        stOperacoesCaixa.tipodescricao = tilGrupos.Items.Item(0).Text
        Dispose()
    End Sub

    Private Sub til2_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles til2.ItemClick
        stOperacoesCaixa.confirma = True
        stOperacoesCaixa.cod_tipo = 5
        stOperacoesCaixa.tipoes = 1
        stOperacoesCaixa.tipodescricao = tilGrupos.Items.Item(1).Text
        Dispose()
    End Sub

    Private Sub til3_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles til3.ItemClick
        stOperacoesCaixa.confirma = True
        stOperacoesCaixa.cod_tipo = 6
        stOperacoesCaixa.tipoes = 2
        stOperacoesCaixa.tipodescricao = tilGrupos.Items.Item(2).Text
        Dispose()
    End Sub

    Private Sub TileItem1_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem1.ItemClick
        ' The other stOperacoesCaixa fields keep whatever values they already had.
        stOperacoesCaixa.confirma = False
        Dispose()
    End Sub
End Class
End Namespace
