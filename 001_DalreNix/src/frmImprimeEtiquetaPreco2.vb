Namespace DalreNix
Public Class frmImprimeEtiquetaPreco2

    ''' <summary>
    ''' Load sets the three text boxes to empty and the quantity to 1, the same state the add
    ''' handler restores after each row.
    ''' </summary>
    Private Sub frmImprimeEtiquetaPreco2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txt1.Text = ""
        txt2.Text = ""
        txt3.Text = ""
        spLivre.Value = 1
    End Sub

    ''' <summary>
    ''' Appends one label row to etqtextolivre from the three text lines and the spLivre quantity,
    ''' but only if at least one line has text.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Trimming comes first, so a line of spaces counts as empty in the check below.
        txt1.Text = Trim(txt1.Text)
        txt2.Text = Trim(txt2.Text)
        txt3.Text = Trim(txt3.Text)

        ' For example, txt1 of "   " with txt2 and txt3 empty becomes empty after trimming, so the
        ' message shows and no row is added.
        If txt1.Text = "" And txt2.Text = "" And txt3.Text = "" Then
            Call mensagem("Atenção!", "Informe o texto para impressão.")
            Exit Sub
        End If

        Try
            DsImpressao.etqtextolivre.Rows.Add()
            ' Rows.Add() appends, so the new row is always the last index.
            With DsImpressao.etqtextolivre.Rows(DsImpressao.etqtextolivre.Rows.Count - 1)
                .Item("linha1") = txt1.Text
                .Item("linha2") = txt2.Text
                .Item("linha3") = txt3.Text
                .Item("qtd") = spLivre.Value
            End With


            ' txt1 is kept while txt2, txt3 and the quantity reset, so labels entered one after
            ' another share the first line, and focus moves to the second line.
            txt2.Text = ""
            txt3.Text = ""
            spLivre.Value = 1
            txt2.Focus()
        Catch ex As Exception
            Call erro_comum(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Copies every row of etqtextolivre into a new table whose quantity column is named qtde
    ''' instead of qtd, then passes it to concetrador_rotinas_etiqueta with
    ''' stEtiqueta.padrao_outras.
    ''' </summary>
    Private Sub navImprimirA4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked
        Dim i As Integer
        If DsImpressao.etqtextolivre.Rows.Count = 0 Then
            Call mensagem("Atenção!", "Informe os textos para impressão.")
            Exit Sub
        End If
        Dim tb As New DataTable
        tb.Columns.Add("linha1", GetType(String))
        tb.Columns.Add("linha2", GetType(String))
        tb.Columns.Add("linha3", GetType(String))
        tb.Columns.Add("qtde", GetType(Integer))
        For i = 0 To DsImpressao.etqtextolivre.Rows.Count - 1
            With DsImpressao.etqtextolivre.Rows(i)
                tb.Rows.Add()
                ' tb.Rows(i) matches the source row because tb starts empty and gains exactly one
                ' row per loop step.
                tb.Rows(i).Item("linha1") = .Item("linha1")
                tb.Rows(i).Item("linha2") = .Item("linha2")
                tb.Rows(i).Item("linha3") = .Item("linha3")
                tb.Rows(i).Item("qtde") = .Item("qtd")
            End With
        Next

        ' AcceptChanges sets every copied row to Unchanged before the table is handed on.
        tb.AcceptChanges()
        Call concetrador_rotinas_etiqueta(tb, "", "", stEtiqueta.padrao_outras, False, "", "")
    End Sub

    Private Sub navExcluirLinha_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirLinha.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' The value from wn_linhadev for GridView1 is used directly as the row position in
        ' etqtextolivre.
        DsImpressao.etqtextolivre.Rows().Item(wn_linhadev(GridView1)).Delete()
        ' Without AcceptChanges the deleted row would stay in Rows, and reading its Item in the
        ' print loop would throw.
        DsImpressao.etqtextolivre.AcceptChanges()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        dispose()
    End Sub
End Class
End Namespace
