Namespace DalreNix
Public Class frmParametros

    Dim tbLista As New DataTable

    ' Read-only list of the store settings the Retaguarda sends: the local loja and parametros rows.
    Private Sub frmParametros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim tbLoja As DataTable = carrega_cadastro_padrao("loja", "chave", "")
        Dim tbParametros As DataTable = carrega_cadastro_padrao("parametros", "id", "")
        If tb_Vazia(tbLoja) Or tb_Vazia(tbParametros) Then
            erro_comum("Não foi possível carregar tabelas locais.")
            Me.Dispose()
            Exit Sub
        End If

        tbLista.Columns.Add("tabela", GetType(String))
        tbLista.Columns.Add("parametro", GetType(String))
        tbLista.Columns.Add("valor", GetType(String))
        listar("Loja", tbLoja)
        listar("Parâmetros", tbParametros)
        GridControl1.DataSource = tbLista
    End Sub

    ' One line per column of the table's first row; images and other binary columns are left out.
    Private Sub listar(wc_tabela As String, tb As DataTable)
        If tb.Rows.Count = 0 Then Exit Sub
        For Each dc As DataColumn In tb.Columns
            If dc.DataType IsNot GetType(Byte()) Then
                tbLista.Rows.Add(wc_tabela, dc.ColumnName, tb.Rows(0)(dc).ToString)
            End If
        Next
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Parâmetros Gerais", False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
End Namespace
