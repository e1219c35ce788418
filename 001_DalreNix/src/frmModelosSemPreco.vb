' Lets the user pick a model from the group described as 'PRODUTOSEMPRECO'. On load,
' filtrar_modelo fills the form-level tbModelo and tbMarca tables and binds the models to the
' grid. If loading fails, the form disposes itself. Choosing a row by link or double-click copies
' it into the shared stModelo and then closes the form.
Imports System.Data.SqlClient

Namespace DalreNix
Public Class frmModelosSemPreco

    Dim tbMarca As New DataTable
    Dim tbModelo As New DataTable

    Private Sub frmModelosSemPreco_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Disposing inside Load closes the form when either query fails or returns no rows.
        If Not filtrar_modelo() Then
            Me.Dispose()
        End If

    End Sub

    Public Function filtrar_modelo() As Boolean
        Dim st_sql As String

        ' Clearing first keeps a repeated call from appending duplicate rows to both tables.
        tbModelo.Rows.Clear()
        tbMarca.Rows.Clear()

        Try
            Call exibir_aguardando()

            st_sql = "select * from modelo where cod_grupo in (select codigo from grupo where descricao='PRODUTOSEMPRECO') order by descricao"

            Dim cmmodelo As New SqlCommand()
            cmmodelo.Connection = cnLoja
            cmmodelo.CommandText = st_sql
            Dim daDados As New SqlDataAdapter(cmmodelo)
            daDados.Fill(tbModelo)

            Dim cmmarca As New SqlCommand()
            cmmarca.Connection = cnLoja
            cmmarca.CommandText = "select codigo,descricao from marca"
            daDados = New SqlDataAdapter(cmmarca)
            daDados.Fill(tbMarca)

            fechar_aguardando()

            ' Or evaluates both checks, and either empty table aborts before the grid is bound.
            If tb_Vazia(tbModelo) Or tb_Vazia(tbMarca) Then
                erro_comum("Não foi possível carregar tabelas locais.") : Return False
            End If

            ModeloBindingSource.DataSource = tbModelo

            Return True

        Catch ex As Exception
            ' Closes the waiting indicator on failure too, since the success path closes it above.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function



    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If selecionar_modelo() Then Me.Dispose()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        If selecionar_modelo() = True Then Me.Dispose()
    End Sub

    Public Function selecionar_modelo() As Boolean
        If Not linha_valida(GridView1) Then Return False

        With tbModelo.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = CInt(.Item("codigo"))
            stModelo.descr_modelo = CStr(.Item("descricao"))
            ' The brand name is found by matching the row's cod_marca against tbMarca.codigo.
            stModelo.descr_marca = find_dataset(tbMarca, "codigo", "descricao", CInt(.Item("cod_marca")))
            stModelo.gradevitrine = CStr(.Item("grade_vitrine"))
            ' confirma tells callers a model was chosen; navSair closes the form without setting
            ' it.
            stModelo.confirma = True
        End With

        Return True

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
End Namespace
