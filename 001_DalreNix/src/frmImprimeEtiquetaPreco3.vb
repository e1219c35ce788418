' Collects free-text label lines, each with a print quantity, into DsImpressao's etqtextolivre
' table, and lets the user delete a selected row. When the user prints, the rows are copied into a
' new table with columns linha1 and qtde. That table goes to concetrador_rotinas_etiqueta using
' stEtiqueta.padrao_outras. Rows build up across adds until they are deleted or the form is
' disposed.
Option Explicit On

Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

Namespace DalreNix
Public Class frmImprimeEtiquetaPreco3

    Private Sub frmImprimeEtiquetaPreco3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txt1.Text = ""
        spLivre.Value = 1
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Trimming first means input made only of spaces counts as empty and is rejected.
        txt1.Text = Trim(txt1.Text)
        If txt1.Text = "" Then
            mensagem("Atenção!", "Informe o texto para impressão.")
            Exit Sub
        End If

        Try
            Me.DsImpressao.etqtextolivre.Rows.Add()
            ' Rows.Add() appends at the end, so the last index is the row just created.
            With Me.DsImpressao.etqtextolivre.Rows(Me.DsImpressao.etqtextolivre.Rows.Count - 1)
                .Item("linha1") = txt1.Text
                .Item("qtd") = spLivre.Value
            End With
            ' Resetting the quantity to 1 after each add restores the form's load state.
            spLivre.Value = 1
        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
    End Sub

    Private Sub navImprimirA4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked
        If Me.DsImpressao.etqtextolivre.Rows.Count = 0 Then
            mensagem("Atenção!", "Informe os textos para impressão.")
            Exit Sub
        End If

        Dim i As Integer
        Dim tbTempGrid As New DataTable
        tbTempGrid.Columns.Add("linha1", GetType(String))
        ' The copy renames qtd to qtde. Because each source row appends exactly one target row, i
        ' indexes both tables.
        tbTempGrid.Columns.Add("qtde", GetType(Integer))
        For i = 0 To Me.DsImpressao.etqtextolivre.Rows.Count - 1
            With Me.DsImpressao.etqtextolivre.Rows(i)
                tbTempGrid.Rows.Add()
                tbTempGrid.Rows(i).Item("linha1") = .Item("linha1")
                tbTempGrid.Rows(i).Item("qtde") = .Item("qtd")
            End With
        Next

        tbTempGrid.AcceptChanges()
        concetrador_rotinas_etiqueta(tbTempGrid, "", "", stEtiqueta.padrao_outras, False, "", "")
    End Sub

    Private Sub navExcluirLinha_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirLinha.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub

        Me.DsImpressao.etqtextolivre.Rows(wn_linhadev(GridView1)).Delete()
        ' AcceptChanges removes the deleted row at once, so the print loop never reads a row in
        ' Deleted state.
        Me.DsImpressao.etqtextolivre.AcceptChanges()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form and discards every row entered.
        Me.Dispose()
    End Sub

End Class
End Namespace
