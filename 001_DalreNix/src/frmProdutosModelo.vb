Namespace DalreNix
Public Class frmProdutosModelo
    Dim tbCodigos As New DataTable

    Private Sub frmProdutosModelo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load disposes the form, and Exit Sub keeps ExpandAllGroups from running on the
        ' disposed grid.
        If carregar_tabelas_locais() = False Then
            Me.Dispose()
            Exit Sub
        End If
        GridView1.ExpandAllGroups()
    End Sub

    Function carregar_tabelas_locais() As Boolean
        ' Clearing the rows stops a repeated load from appending duplicates.
        tbCodigos.Rows.Clear()

        Try
            exibir_aguardando()
            Dim cmd As New Data.SqlClient.SqlCommand
            cmd.Connection = cnLoja
            ' Sorting by color, then size order, lists the sizes in their set sequence within each
            ' group.
            cmd.CommandText = "select modelo_cor.cor_aux,produto.codbarras,produto.codproprio,tamanho.descricao from modelo inner join modelo_cor on modelo_cor.cod_modelo=modelo.codigo inner join produto on produto.cod_modelocor=modelo_cor.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where modelo.codigo=@pcodigo order by modelo_cor.cor_aux,tamanho.ordem"
            cmd.Parameters.Add("pcodigo", SqlDbType.Int)
            cmd.Parameters("pcodigo").Value = stModelo.cod_modelo
            Dim da As New Data.SqlClient.SqlDataAdapter(cmd)
            da.Fill(tbCodigos)
            fechar_aguardando()

            ' A model with no products counts as a failure.
            If tb_Vazia(tbCodigos) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            CodigosmodeloBindingSource.DataSource = tbCodigos

            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here too, so it does not stay open after an error.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
