' Collects free-text label entries in a grid and prints them. The add button appends a row to the
' etqtextolivre table, and the delete link removes the selected row. The A4 link copies every
' remaining row into a new table, renaming the quantity column to qtde, and passes it to
' Impressao.concetrador_rotinas_etiqueta.
Namespace DalreNix
Public Class frmImprimeEtiquetaPreco

    ''' <summary>
    ''' Clears the inputs and starts the quantity at 1.
    ''' </summary>
    Private Sub frmImprimeEtiquetaPreco_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.txtTextoLivre.Text = ""
        Me.txtPor.Text = ""
        Me.spLivre.Value = 1

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Writes the trimmed text back, so input that is only whitespace is rejected as empty.
        Me.txtTextoLivre.Text = Trim(Me.txtTextoLivre.Text)

        If Me.txtTextoLivre.Text = "" Then
            mensagem("Atenção!", "Informe o texto para impressão.")
            Exit Sub
        End If

        Try
            Me.DsImpressao.etqtextolivre.Rows.Add()
            ' Rows.Add() appends at the end, so Count - 1 addresses the row just added.
            With Me.DsImpressao.etqtextolivre.Rows(Me.DsImpressao.etqtextolivre.Rows.Count - 1)
                .Item("linha1") = Me.txtTextoLivre.Text
                .Item("linha2") = Me.txtPor.Text
                .Item("linha3") = ""
                .Item("qtd") = Me.spLivre.Value
            End With
        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
    End Sub

    Private Sub navImprimirA4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked

        If Me.DsImpressao.etqtextolivre.Rows.Count = 0 Then
            mensagem("Atenção!", "Informe os textos para impressão.")
            Exit Sub
        End If

        Dim dtTexto As New DataTable
        dtTexto.Columns.Add("linha1", GetType(String))
        dtTexto.Columns.Add("linha2", GetType(String))
        dtTexto.Columns.Add("linha3", GetType(String))
        dtTexto.Columns.Add("qtde", GetType(Integer))

        Dim i As Integer
        ' dtTexto starts empty and gains one row per pass, so index i is the same in both tables.
        For i = 0 To Me.DsImpressao.etqtextolivre.Rows.Count - 1
            With Me.DsImpressao.etqtextolivre.Rows(i)
                dtTexto.Rows.Add()
                dtTexto.Rows(i).Item("linha1") = .Item("linha1")
                dtTexto.Rows(i).Item("linha2") = .Item("linha2")
                dtTexto.Rows(i).Item("linha3") = .Item("linha3")
                dtTexto.Rows(i).Item("qtde") = .Item("qtd")

            End With
        Next
        dtTexto.AcceptChanges()

        Call Impressao.concetrador_rotinas_etiqueta(dtTexto, "", "", stEtiqueta.padrao_outras, False, "", "")


    End Sub

    Private Sub navExcluirLinha_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirLinha.LinkClicked
        If Not linha_valida(Me.GridView1) Then Exit Sub

        Me.DsImpressao.etqtextolivre.Rows(wn_linhadev(Me.GridView1)).Delete()
        ' Without AcceptChanges the row would stay in Rows as Deleted, and reading its items in
        ' the print loop would throw.
        Me.DsImpressao.etqtextolivre.AcceptChanges()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
End Namespace
