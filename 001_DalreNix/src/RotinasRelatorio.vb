Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace DalreNix
' Builders the hand-written reports use for their bands and controls (units: tenths of a millimetre, Dpi 254).
Module RotinasRelatorio

    Public Sub rpt_posicionar(ctl As XRControl, nome As String, x As Single, y As Single, w As Single, h As Single)
        ctl.Name = nome
        ctl.Dpi = 254.0!
        ctl.LocationFloat = New DevExpress.Utils.PointFloat(x, y)
        ctl.SizeF = New SizeF(w, h)
    End Sub

    ' formato: money and dates on bindings ("{0:n2}", "{0:d}").
    Public Sub rpt_ligar(ctl As XRControl, campo As String, Optional formato As String = "")
        ctl.DataBindings.Clear()
        ctl.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, campo, formato)})
    End Sub

    Public Function rpt_fonte(tamanho As Single, negrito As Boolean) As DevExpress.Drawing.DXFont
        Return New DevExpress.Drawing.DXFont("Tahoma", tamanho, If(negrito, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXFontStyle.Regular))
    End Function

    ' campo ("tabela.coluna") binds the text; otherwise texto is printed as it is.
    Public Function rpt_rotulo(nome As String, x As Single, y As Single, w As Single, h As Single, Optional texto As String = "", Optional campo As String = "", Optional tamanho As Single = 8, Optional negrito As Boolean = False, Optional alinhamento As TextAlignment = TextAlignment.MiddleLeft, Optional formato As String = "") As XRLabel
        Dim lbl As New XRLabel
        rpt_posicionar(lbl, nome, x, y, w, h)
        lbl.Font = rpt_fonte(tamanho, negrito)
        lbl.TextAlignment = alinhamento
        lbl.Multiline = True
        lbl.Text = texto
        If campo <> "" Then rpt_ligar(lbl, campo, formato)
        Return lbl
    End Function

    Public Function rpt_celula(nome As String, Optional texto As String = "", Optional peso As Double = 1, Optional negrito As Boolean = False, Optional alinhamento As TextAlignment = TextAlignment.MiddleLeft) As XRTableCell
        Dim cel As New XRTableCell
        cel.Name = nome
        cel.Dpi = 254.0!
        cel.Weight = peso
        cel.Font = rpt_fonte(8, negrito)
        cel.TextAlignment = alinhamento
        cel.Text = texto
        Return cel
    End Function

    Public Function rpt_linha(ParamArray celulas() As XRTableCell) As XRTableRow
        Dim lin As New XRTableRow
        lin.Dpi = 254.0!
        lin.Weight = 1
        lin.Cells.AddRange(celulas)
        Return lin
    End Function

    Public Function rpt_tabela(nome As String, x As Single, y As Single, w As Single, h As Single, ParamArray linhas() As XRTableRow) As XRTable
        Dim tab As New XRTable
        rpt_posicionar(tab, nome, x, y, w, h)
        tab.Rows.AddRange(linhas)
        Return tab
    End Function

    Public Function rpt_faixa(Of T As {Band, New})(nome As String, altura As Single, ParamArray controles() As XRControl) As T
        Dim faixa As New T
        faixa.Name = nome
        faixa.Dpi = 254.0!
        faixa.HeightF = altura
        faixa.Controls.AddRange(controles)
        Return faixa
    End Function

    Public Function rpt_subrelatorio(nome As String, tabela As String, ParamArray faixas() As Band) As DetailReportBand
        Dim sub_rel As New DetailReportBand
        sub_rel.Name = nome
        sub_rel.Dpi = 254.0!
        sub_rel.DataMember = tabela
        sub_rel.Bands.AddRange(faixas)
        Return sub_rel
    End Function

    Public Sub rpt_pagina(rpt As XtraReport, largura As Integer, altura As Integer, Optional esquerda As Single = 0, Optional topo As Single = 0)
        rpt.Dpi = 254.0!
        rpt.ReportUnit = ReportUnit.TenthsOfAMillimeter
        rpt.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.Custom
        rpt.Margins = New DevExpress.Drawing.DXMargins(esquerda, 0, topo, 0)
        rpt.PageWidth = largura
        rpt.PageHeight = altura
    End Sub

    ' Label sheets: colunas labels of largura x altura across; one row per page unless alturaPagina is given.
    Public Sub rpt_etiqueta(rpt As XtraReport, detalhe As DetailBand, largura As Single, altura As Single, Optional colunas As Integer = 1, Optional espaco As Single = 30, Optional alturaPagina As Integer = 0)
        detalhe.HeightF = altura
        detalhe.MultiColumn.ColumnCount = colunas
        detalhe.MultiColumn.ColumnWidth = largura
        detalhe.MultiColumn.ColumnSpacing = espaco
        detalhe.MultiColumn.Layout = ColumnLayout.AcrossThenDown
        detalhe.MultiColumn.Mode = MultiColumnMode.UseColumnWidth
        rpt_pagina(rpt, CInt(colunas * largura + (colunas - 1) * espaco + 20), If(alturaPagina > 0, alturaPagina, CInt(altura)), 10)
        rpt.ReportPrintOptions.DetailCountOnEmptyDataSource = 0
    End Sub

    ' A label type may be flagged for product labels (etiquetas) or other labels (etiquetas_outras); when the
    ' caller filled the other table, the controls are bound to its columns (campos of that table, "" = none).
    Public Sub rpt_tabela_etiqueta(rpt As XtraReport, controles() As XRControl, etiquetas() As String, outras() As String)
        Dim ds = TryCast(rpt.DataSource, DataSet)
        If ds Is Nothing OrElse Not ds.Tables.Contains(rpt.DataMember) OrElse ds.Tables(rpt.DataMember).Rows.Count > 0 Then Exit Sub
        Dim tabela = If(rpt.DataMember = "etiquetas", "etiquetas_outras", "etiquetas")
        If Not ds.Tables.Contains(tabela) OrElse ds.Tables(tabela).Rows.Count = 0 Then Exit Sub
        Dim campos = If(tabela = "etiquetas", etiquetas, outras)
        rpt.DataMember = tabela
        For i = 0 To controles.Length - 1
            controles(i).DataBindings.Clear()
            If campos(i) <> "" Then rpt_ligar(controles(i), tabela & "." & campos(i))
        Next
    End Sub

End Module
End Namespace
