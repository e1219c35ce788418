' On load, fills a DataSet from an XML file if present, binds its first table to GridControl1, and
' binds a summary of every table's name and row count to GridControl2.
Namespace DalreNix
Public Class frmteste

    Private Sub frmteste_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim dts As New DataSet
        dts.Tables.Clear()
        If System.IO.File.Exists("f:\temp\teste.xml") Then dts.ReadXml("f:\temp\teste.xml")
        ' A missing file or a file with no tables leaves GridControl1 unbound and the summary
        ' empty.
        If dts.Tables.Count > 0 Then Me.GridControl1.DataSource = dts.Tables(0)


        Dim dt As New DataTable
        dt.Columns.Add("nome", GetType(String))
        dt.Columns.Add("reg", GetType(Integer))

        For w As Integer = 0 To dts.Tables.Count - 1

            ' Each pass adds row w before filling it, so summary rows line up with table indexes.
            dt.Rows.Add()
            dt.Rows(w).Item("nome") = dts.Tables(w).TableName

            dt.Rows(w).Item("reg") = dts.Tables(w).Rows.Count

        Next

        Me.GridControl2.DataSource = dt
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

    End Sub
End Class
End Namespace
