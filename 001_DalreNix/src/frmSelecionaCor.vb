' Lets the user tick colors of the current model and copies the ticked color codes into
' frmRecebimentoSemPedido.tbCoresSelecionadas. On load, filtrar_cores fills tbCores from
' modelo_cor and binds it to CorselecaoBindingSource. If the query fails or returns no rows, the
' form disposes itself. Selecting rebuilds the target table from the ticked rows, and cancelling
' closes the form without touching it.
Namespace DalreNix
Public Class frmSelecionaCor

    Dim tbCores As New DataTable

    Private Sub frmSelecionaCor_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If filtrar_cores() = False Then
            Dispose()
            Exit Sub
        Else

            ' A model with a single color is ticked in advance.
            If (tbCores.Rows.Count = 1) Then tbCores.Rows(0)("ok") = True

        End If

    End Sub

    Function filtrar_cores() As Boolean
        tbCores.Rows.Clear()
        Try

            exibir_aguardando()
            Dim da As SqlClient.SqlDataAdapter
            Dim cmd As New SqlClient.SqlCommand

            cmd.Connection = cnLoja
            ' The cast(0 as bit) column gives each row an "ok" flag that starts false and is read
            ' by the selection loop.
            cmd.CommandText = "select cast(0 as bit) as ok,codigo,cor_aux from modelo_cor where cod_modelo = @pcod_modelo order by cor_aux "
            cmd.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cmd.Parameters("pcod_modelo").Value = stModelo.cod_modelo

            da = New SqlClient.SqlDataAdapter(cmd)
            da.Fill(tbCores)

            fechar_aguardando()

            If tb_Vazia(tbCores) = True Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            CorselecaoBindingSource.DataSource = tbCores
            Return True

        Catch ex As Exception
            ' The wait indicator is closed here too, because an exception can skip the close that
            ' follows Fill.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        Dim indice As Integer
        ' The target table is cleared first, so it holds only this selection.
        frmRecebimentoSemPedido.tbCoresSelecionadas.Rows.Clear()


        For indice = 0 To tbCores.Rows.Count - 1

            If tbCores.Rows(indice)("ok") = True Then
                frmRecebimentoSemPedido.tbCoresSelecionadas.Rows.Add()
                With frmRecebimentoSemPedido.tbCoresSelecionadas.Rows(frmRecebimentoSemPedido.tbCoresSelecionadas.Rows.Count - 1)
                    .Item("codigo") = tbCores.Rows(indice)("codigo")
                End With
            End If

        Next

        frmRecebimentoSemPedido.tbCoresSelecionadas.AcceptChanges()

        ' If nothing is ticked, the form stays open and the target table is left empty.
        If frmRecebimentoSemPedido.tbCoresSelecionadas.Rows.Count = 0 Then
            mensagem("Atenção!", "Selecione pelo menos uma cor para recebimento.")
            Exit Sub
        End If

        Me.Dispose()

    End Sub

    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        Me.Dispose()
    End Sub
End Class
End Namespace
