' Lets the user pick one product, a color and size combination, of the model in
' stModelo.cod_modelo. On load, the form fills tbCodigos from the database and closes at once if
' the query fails or returns nothing. If only one product exists, it is chosen automatically. A
' choice, made with the Selecionar link or F2, copies the product code, size description and color
' into stPedidoCliente and stModelo and sets wl_confirma. Cancelling, with the link or F3, closes
' the form without writing them.
Namespace DalreNix
Public Class frmSelecionarCorTamanho
    ''' <summary>
    ''' One row per product of the model, with columns codigo, cor_aux and tamanho_descricao, sorted
    ''' by color and then size order; it backs the grid.
    ''' </summary>
    Dim tbCodigos As New DataTable
    Private Sub frmSelecionarCorTamanho_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The failure message has already been shown inside carregar_tabelas_locais, so the form
        ' only needs to close.
        If carregar_tabelas_locais() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' With KeyPreview on, the form's KeyDown receives F2, F3 and F4 before the grid does.
        If stLoja.usarteclado = 1 Then
            KeyPreview = True
            navSelecionar.Caption = "Selecionar Produto (F2)"
            navCancelar.Caption = "Cancelar (F3)"
            lblF4.Visible = True
            GridView1.OptionsView.ShowFooter = True
        Else
            KeyPreview = False
            navSelecionar.Caption = "Selecionar Produto"
            navCancelar.Caption = "Cancelar"
            lblF4.Visible = False
            GridView1.OptionsView.ShowFooter = False
        End If
        ' For example, a model in one color and one size returns one row, which is copied and the
        ' form closed without the grid being used.
        If tbCodigos.Rows.Count = 1 Then
            stPedidoCliente.codigoproduto = tbCodigos.Rows(0).Item("codigo")
            stModelo.descr_tamanho = tbCodigos.Rows(0).Item("tamanho_descricao")
            stModelo.descr_cor = tbCodigos.Rows(0).Item("cor_aux")
            wl_confirma = True
            Me.Dispose()
            Exit Sub
        End If
    End Sub
    Private Sub frmSelecionarCorTamanho_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' The shortcuts act only in keyboard mode.
        If stLoja.usarteclado = 1 Then
            Select Case e.KeyCode
                Case Keys.F2
                    ' The form stays open when no valid row is selected.
                    If selecinar_produto() Then
                        Me.Dispose()
                        Exit Sub
                    End If
                Case Keys.F3
                    Me.Dispose()
                    Exit Sub
                Case Keys.F4
                    GridControl1.Focus()
                    Exit Sub
            End Select
        End If
    End Sub
    Function carregar_tabelas_locais() As Boolean
        ' Fill appends rows, so clearing first prevents duplicates if the table is loaded again.
        tbCodigos.Rows.Clear()
        Try
            exibir_aguardando()
            Dim sql As New System.Data.SqlClient.SqlCommand
            sql.Connection = cnLoja
            sql.CommandText = "select produto.codigo,modelo_cor.cor_aux,tamanho.descricao as tamanho_descricao from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo " & _
            "where cod_modelo = @pcod_modelo " & _
            "order by modelo_cor.cor_aux,tamanho.ordem"
            sql.Parameters.Add("pcod_modelo", SqlDbType.Int)
            sql.Parameters("pcod_modelo").Value = stModelo.cod_modelo
            Dim da As New System.Data.SqlClient.SqlDataAdapter(sql)
            da.Fill(tbCodigos)
            fechar_aguardando()
            ' An empty result is treated as a failure, just like an exception.
            If tb_Vazia(tbCodigos) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If
            CortamanhoBindingSource.DataSource = tbCodigos
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If selecinar_produto() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub
    Function selecinar_produto() As Boolean
        If linha_valida(GridView1) = False Then Return False
        ' The same three fields are copied as in the single-row path in Load.
        stPedidoCliente.codigoproduto = tbCodigos.Rows(wn_linhadev(GridView1)).Item("codigo")
        stModelo.descr_tamanho = tbCodigos.Rows(wn_linhadev(GridView1)).Item("tamanho_descricao")
        stModelo.descr_cor = tbCodigos.Rows(wn_linhadev(GridView1)).Item("cor_aux")
        wl_confirma = True
        Return True
    End Function
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        Me.Dispose()
    End Sub
End Class
End Namespace
