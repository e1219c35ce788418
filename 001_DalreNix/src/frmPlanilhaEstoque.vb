' Builds a stock-count sheet for the model held in stModelo. On load, montagem_planilha runs two
' queries into a dsEstoque: one for the model's colors into grade_loja_cor, and one for the sizes
' of the first color into tamanhos_disponiveis. criar_planilha_estoque then adds one integer
' column per size to both the data table and the grid and binds them, reporting success as a
' Boolean. The Load handler disposes the form when that fails. The navigation links print the grid
' through ImpressaoDev or dispose the form.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

Namespace DalreNix
Public Class frmPlanilhaEstoque
    Private Sub frmEstoque_Load(sender As Object, e As EventArgs) Handles Me.Load

        LabelControl1.Text = stModelo.descr_modelo
        LabelControl2.Text = stModelo.descr_marca

        Dim lnok As Boolean = True

        exibir_aguardando()
        lnok = criar_planilha_estoque()
        fechar_aguardando()

        ' A False result here comes from a cleared dataset or from any exception caught inside
        ' criar_planilha_estoque.
        If Not lnok Then

            erro_comum("Não foi possível montar a planilha de falta.")

            Dispose()

        End If

    End Sub
    Public Function criar_planilha_estoque() As Boolean

        Dim lngridview1 As DevExpress.XtraGrid.Views.Base.ColumnView
        Dim ln_contador As Integer
        Dim lnlistaTamanho As String = ""
        Dim lngridcol As DevExpress.XtraGrid.Columns.GridColumn
        Dim lnmovimentacao_estoque As New DataSet

        lngridview1 = GridControl1.MainView

        Try

            lnmovimentacao_estoque = montagem_planilha(stModelo.cod_modelo)

            ' Tables.Count is zero only after montagem_planilha cleared the dataset on failure. A
            ' model with no colors still keeps both tables and produces an empty grid.
            If lnmovimentacao_estoque.Tables.Count <> 0 Then

                For ln_contador = 0 To lnmovimentacao_estoque.Tables("tamanhos_disponiveis").Rows.Count - 1
                    Dim let_grade = lnmovimentacao_estoque.Tables("tamanhos_disponiveis").Rows(ln_contador)
                    ' The data column and the grid field share the same name, so AddField binds to
                    ' the column added here; size code 12 gives "COL12". A size code returned
                    ' twice makes Columns.Add throw, and the Catch turns that into False.
                    lnmovimentacao_estoque.Tables("grade_loja_cor").Columns.Add("COL" & let_grade("codigo"), System.Type.GetType("System.Int32"))
                    lngridcol = lngridview1.Columns.AddField("COL" & let_grade("codigo"))
                    lngridcol.Caption = let_grade("descricao")
                    lngridcol.DisplayFormat.FormatType = FormatType.Numeric
                    ' The custom format "#" renders zero as an empty cell, so only nonzero counts
                    ' appear.
                    lngridcol.DisplayFormat.FormatString = "#"

                    lngridcol.OptionsColumn.AllowEdit = False
                    lngridcol.OptionsColumn.AllowFocus = False
                    lngridcol.OptionsFilter.AllowAutoFilter = False
                    lngridcol.OptionsFilter.AllowFilter = False

                    lngridcol.AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
                    lngridcol.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center

                    ' Setting the index to the last position appends each size after the existing
                    ' columns, keeping the query's tamanho.ordem order.
                    lngridcol.VisibleIndex = lngridview1.Columns.Count - 1

                    If lnlistaTamanho = "" Then
                        lnlistaTamanho = "COL" & let_grade("codigo")
                    Else
                        lnlistaTamanho = lnlistaTamanho & " + COL" & let_grade("codigo")
                    End If

                Next

                GridControl1.DataSource = lnmovimentacao_estoque.Tables("grade_loja_cor")

                GridView1.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways

                GridView1.ExpandAllGroups()
                GridView1.RowHeight = 40
                ' "fantasia" and "cor_aux" must already exist as grid columns. A missing one makes
                ' this line throw, and the method returns False.
                GridView1.Columns("fantasia").Visible = False
                GridView1.Columns("cor_aux").UnGroup()
                Return True

            Else

                Return False

            End If

        Catch ex As Exception
            Return False
        End Try

    End Function
    Public Function montagem_planilha(wn_codigomodelo As Integer) As DataSet

        Dim lmovimentacao_estoque As New dsEstoque
        Dim lcolunas_campo As String
        Dim lcomando As SqlClient.SqlCommand
        Dim ladaptador As SqlClient.SqlDataAdapter

        Try

            lcomando = New SqlClient.SqlCommand
            lcomando.Connection = cnLoja

            lcomando.CommandText = "select tamanho.codigo,tamanho.descricao from produto " &
                                         "inner join tamanho on produto.cod_tamanho=tamanho.codigo " &
                                         "where produto.cod_modelocor=@pcod_modelocor order by tamanho.ordem"

            ' The value is set only after the color query runs, because it depends on that query's
            ' first row.
            lcomando.Parameters.Add("pcod_modelocor", SqlDbType.Int)

            lcolunas_campo = "modelo_cor.cor_aux,modelo_cor.codigo as cod_modelocor"

            Dim comando As New SqlClient.SqlCommand
            comando.Connection = cnLoja

            comando.CommandText = "select " & lcolunas_campo & " from modelo_cor " &
                                  "where cod_modelo=@pcod_modelo " &
                                  "order by cor_aux"
            comando.Parameters.Add("pcod_modelo", SqlDbType.Int)
            comando.Parameters("pcod_modelo").Value = wn_codigomodelo

            ladaptador = New SqlClient.SqlDataAdapter(comando)

            ladaptador.Fill(lmovimentacao_estoque.grade_loja_cor)

            ' The first color by cor_aux supplies the size list used for every color row. With no
            ' colors, 0 is used, so the size query still runs.
            If lmovimentacao_estoque.grade_loja_cor.Rows.Count <> 0 Then
                lcomando.Parameters("pcod_modelocor").Value = lmovimentacao_estoque.grade_loja_cor.Rows(0)("cod_modelocor")
            Else
                lcomando.Parameters("pcod_modelocor").Value = 0
            End If

            ladaptador = New SqlClient.SqlDataAdapter(lcomando)
            ladaptador.Fill(lmovimentacao_estoque.tamanhos_disponiveis)

        Catch ex As Exception
            ' Clearing the tables is how failure reaches criar_planilha_estoque, which tests
            ' Tables.Count.
            lmovimentacao_estoque.Tables.Clear()
        End Try

        Return lmovimentacao_estoque

    End Function
    Private Sub navImprimirA4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked

        ' The print title uses the model description from LabelControl1, trimmed.
        ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, "Contagem de Estoque Modelo: " & Trim(Me.LabelControl1.Text), True)

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        Dispose()

    End Sub
End Class
End Namespace
