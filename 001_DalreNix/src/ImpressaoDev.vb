Namespace DalreNix
Public Module ImpressaoDev

    ' Previews the grid as a page with the title, store and date in the page header.
    Public Function botao_imprimir(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal wc_titulo As String, ByVal wl_paisagem As Boolean) As Boolean
        Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        link.Component = grid
        wc_auxtitulogrid = wc_titulo
        AddHandler link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        link.Margins.Left = 40
        link.Margins.Right = 40
        link.Landscape = wl_paisagem
        link.CreateDocument()
        link.ShowPreview()
        Return True
    End Function

    Public Sub Link_CreateMarginalHeaderArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs)
        Dim wn_largura As Single = e.Graph.ClientPageSize.Width
        e.Graph.Font = New Font("Tahoma", 12, FontStyle.Bold)
        e.Graph.DrawString(wc_auxtitulogrid, Color.Black, New RectangleF(0, 10, wn_largura, 45), DevExpress.XtraPrinting.BorderSide.None)
        e.Graph.Font = New Font("Tahoma", 8)
        e.Graph.DrawString(stLoja.descricao & " - " & data_completa(), Color.Black, New RectangleF(0, 60, wn_largura, 20), DevExpress.XtraPrinting.BorderSide.Bottom)
    End Sub

End Module
End Namespace
