' Stand-in for DevExpress XtraReports: report, bands and controls laid out with their bound data and rendered to pages.
Imports System.ComponentModel
Imports DevExpress.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.BarCode

Namespace DevExpress.XtraReports
    Public Enum ScriptLanguage
        CSharp
        VisualBasic
        JScript
    End Enum
End Namespace

Namespace DevExpress.XtraReports.UI
    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
        Pixels
    End Enum

    Public Enum MultiColumnMode
        None
        UseColumnCount
        UseColumnWidth
    End Enum

    Public Enum LineDirection
        Horizontal
        Vertical
        Slant
        BackSlant
    End Enum

    Public Enum SnappingMode
        None
        SnapLines
        SnapToGrid
        SnapToGridAndSnapLines
    End Enum

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    Public Class XRBinding
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, Optional formatString As String = "")
            Me.PropertyName = propertyName : Me.DataSource = dataSource : Me.DataMember = dataMember : Me.FormatString = formatString
        End Sub
    End Class

    Public Class XRControlCollection(Of T As XRControl)
        Inherits System.Collections.ObjectModel.Collection(Of T)
        Private ReadOnly _owner As XRControl
        Friend Sub New(owner As XRControl)
            _owner = owner
        End Sub
        Public Sub AddRange(items As T())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class XRControl
        Inherits Component
        Friend Parent As XRControl
        Private _font As DXFont, _align As DevExpress.XtraPrinting.TextAlignment?, _borders As BorderSide?, _x, _y As Single
        Public Property Name As String
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property Dpi As Single = 100
        Public Property SizeF As SizeF
        Public Property Padding As PaddingInfo
        Public Property CanGrow As Boolean = True
        Public Property WordWrap As Boolean = True
        Public Property Multiline As Boolean
        Public Property Angle As Single
        Public Property Weight As Double = 1
        Public ReadOnly Property StylePriority As New StylePriority()
        Public ReadOnly Property DataBindings As New List(Of XRBinding)
        Public ReadOnly Property Controls As XRControlCollection(Of XRControl)

        Public Sub New()
            Controls = New XRControlCollection(Of XRControl)(Me)
        End Sub

        Public Property LocationFloat As PointFloat
            Get
                Return New PointFloat(_x, _y)
            End Get
            Set(value As PointFloat)
                _x = value.X : _y = value.Y
            End Set
        End Property

        Public Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(value As Single)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property

        ' Font, alignment and borders not set on a control come from its container.
        Public Property Font As DXFont
            Get
                Return If(_font, Parent?.Font)
            End Get
            Set(value As DXFont)
                _font = value
            End Set
        End Property

        Public Property TextAlignment As DevExpress.XtraPrinting.TextAlignment
            Get
                Return If(_align, If(Parent Is Nothing, DevExpress.XtraPrinting.TextAlignment.TopLeft, Parent.TextAlignment))
            End Get
            Set(value As DevExpress.XtraPrinting.TextAlignment)
                _align = value
            End Set
        End Property

        Public Property Borders As BorderSide
            Get
                Return If(_borders, If(Parent Is Nothing, BorderSide.None, Parent.Borders))
            End Get
            Set(value As BorderSide)
                _borders = value
            End Set
        End Property

        ' Text shown for the current data row: the "Text" binding's value, else Text.
        Friend Overridable Function ShownText(ctx As ReportContext) As String
            Dim b = DataBindings.FirstOrDefault(Function(x) x.PropertyName = "Text")
            Dim s = If(b Is Nothing, Text, ctx.Format(b))
            If Not Multiline AndAlso s IsNot Nothing Then s = s.Replace(vbCrLf, " ").Replace(vbLf, " ")
            Return s
        End Function

        ' Height (report units) the text needs at this width; 0 when the control can't grow.
        Friend Overridable Function Needed(g As Graphics, s As String, width As Single, k As Single) As Single
            If Not CanGrow OrElse String.IsNullOrEmpty(s) OrElse Angle <> 0 Then Return 0
            Using f = XpDraw.GdiFont(Font), sf = XpDraw.Format(TextAlignment, WordWrap)
                Dim r = Padding.Inflate(New RectangleF(0, 0, width * k, 100000))
                Return (g.MeasureString(s, f, CInt(r.Width), sf).Height + 100000 - r.Height) / k
            End Using
        End Function

        ' Draws the control in r (page pixels; k = pixels per report unit) and returns the text drawn.
        Friend Overridable Function Paint(g As Graphics, r As RectangleF, s As String, k As Single) As String
            Using f = XpDraw.GdiFont(Font)
                XpDraw.Text(g, s, f, Padding.Inflate(r), TextAlignment, WordWrap, Angle, Color.Black)
            End Using
            XpDraw.Borders(g, r, Borders, Color.Black)
            Return s
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRPanel
        Inherits XRControl
        Friend Overrides Function ShownText(ctx As ReportContext) As String
            Return Nothing
        End Function
        Friend Overrides Function Paint(g As Graphics, r As RectangleF, s As String, k As Single) As String
            XpDraw.Borders(g, r, Borders, Color.Black)
            Return Nothing
        End Function
    End Class

    Public Class XRLine
        Inherits XRPanel
        Public Property LineDirection As LineDirection
        Friend Overrides Function Paint(g As Graphics, r As RectangleF, s As String, k As Single) As String
            Using p As New Pen(Color.Black, PrintingSystem.Dpi / 96)
                Select Case LineDirection
                    Case LineDirection.Vertical : g.DrawLine(p, r.X + r.Width / 2, r.Top, r.X + r.Width / 2, r.Bottom)
                    Case LineDirection.Slant : g.DrawLine(p, r.Left, r.Bottom, r.Right, r.Top)
                    Case LineDirection.BackSlant : g.DrawLine(p, r.Left, r.Top, r.Right, r.Bottom)
                    Case Else : g.DrawLine(p, r.Left, r.Y + r.Height / 2, r.Right, r.Y + r.Height / 2)
                End Select
            End Using
            Return Nothing
        End Function
    End Class

    Public Class XRPictureBox
        Inherits XRPanel
        Public Property Image As Image
        Friend Overrides Function Paint(g As Graphics, r As RectangleF, s As String, k As Single) As String
            If Image IsNot Nothing Then g.DrawImage(Image, r)
            Return Nothing
        End Function
    End Class

    Public Class XRTableRow
        Inherits XRPanel
        Public ReadOnly Property Cells As XRControlCollection(Of XRTableCell)
        Public Sub New()
            Cells = New XRControlCollection(Of XRTableCell)(Me)
        End Sub
    End Class

    Public Class XRTable
        Inherits XRPanel
        Implements ISupportInitialize
        Public ReadOnly Property Rows As XRControlCollection(Of XRTableRow)
        Public Sub New()
            Rows = New XRControlCollection(Of XRTableRow)(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Friend Overrides Function Paint(g As Graphics, r As RectangleF, s As String, k As Single) As String
            Return Nothing
        End Function
    End Class

    Public Class XRBarCode
        Inherits XRControl
        Public Property Symbology As BarCodeGeneratorBase
        Public Property Alignment As DevExpress.XtraPrinting.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Public Property AutoModule As Boolean
        Public Property [Module] As Single = 2
        Public Property ShowText As Boolean = True
        Public Property BarCodeOrientation As BarCodeOrientation

        Friend Overrides Function Needed(g As Graphics, s As String, width As Single, k As Single) As Single
            Return 0
        End Function

        ' Bars fill the padded area (rotated as set); the text goes under them.
        Friend Overrides Function Paint(g As Graphics, r As RectangleF, s As String, k As Single) As String
            XpDraw.Borders(g, r, Borders, Color.Black)
            Dim shown = s, bars = If(Symbology Is Nothing, Nothing, Symbology.Encode(s, shown))
            Dim a = Padding.Inflate(r), st = g.Save()
            Dim rot = BarCodeOrientation = BarCodeOrientation.RotateLeft OrElse BarCodeOrientation = BarCodeOrientation.RotateRight
            g.TranslateTransform(a.X + a.Width / 2, a.Y + a.Height / 2)
            g.RotateTransform({0, 180, -90, 90}(CInt(BarCodeOrientation)))
            Dim w = If(rot, a.Height, a.Width), h = If(rot, a.Width, a.Height)
            Using f = XpDraw.GdiFont(Font)
                Dim th = If(ShowText OrElse bars Is Nothing, f.GetHeight(g), 0)
                If bars IsNot Nothing Then
                    Dim mw = If(AutoModule, w / bars.Length, [Module] * k), x0 = -w / 2
                    Dim hz = CInt(Alignment) And &H666
                    If hz <> 0 Then x0 += (w - mw * bars.Length) / If((hz And &H444) <> 0, 1, 2)
                    g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.None
                    Dim i = 0
                    While i < bars.Length
                        Dim j = i
                        While j < bars.Length AndAlso bars(j)
                            j += 1
                        End While
                        If j > i Then g.FillRectangle(Brushes.Black, x0 + i * mw, -h / 2, (j - i) * mw, Math.Max(1, h - th))
                        i = j + 1
                    End While
                End If
                If th > 0 Then XpDraw.Text(g, shown, f, New RectangleF(-w / 2, h / 2 - th, w, th), TextAlignment, False, 0, Color.Black)
            End Using
            g.Restore(st)
            Return shown
        End Function
    End Class

    Public MustInherit Class Band
        Inherits XRControl
    End Class

    Public Class MultiColumn
        Public Property ColumnCount As Integer = 1
        Public Property ColumnWidth As Single
        Public Property ColumnSpacing As Single
        Public Property Layout As ColumnLayout
        Public Property Mode As MultiColumnMode
    End Class

    Public Class DetailBand
        Inherits Band
        Public ReadOnly Property MultiColumn As New MultiColumn()
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class ReportPrintOptions
        Public Property DetailCountOnEmptyDataSource As Integer = 1
    End Class

    Public MustInherit Class XtraReportBase
        Inherits Band
        Public ReadOnly Property Bands As XRControlCollection(Of Band)
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public ReadOnly Property ReportPrintOptions As New ReportPrintOptions()
        Public Sub New()
            Bands = New XRControlCollection(Of Band)(Me)
        End Sub
    End Class

    ' A nested report: its bands print for each row of its DataMember (a table, or a relation of the master row).
    Public Class DetailReportBand
        Inherits XtraReportBase
    End Class

    Public Class XtraReport
        Inherits XtraReportBase
        Implements ISupportInitialize
        Private ReadOnly _ps As New PrintingSystem()
        Private _unit As ReportUnit
        Public Property Margins As DXMargins
        Public Property PageWidth As Integer
        Public Property PageHeight As Integer
        Public Property PaperKind As DevExpress.Drawing.Printing.DXPaperKind
        Public Property ScriptLanguage As DevExpress.XtraReports.ScriptLanguage
        Public Property SnapGridSize As Single
        Public Property SnapToGrid As Boolean
        Public Property SnappingMode As SnappingMode
        Public Property DrawGrid As Boolean
        Public Property Version As String
        Public Property ShowPrintMarginsWarning As Boolean = True

        Public Property ReportUnit As ReportUnit
            Get
                Return _unit
            End Get
            Set(value As ReportUnit)
                _unit = value
                Dpi = If(value = ReportUnit.TenthsOfAMillimeter, 254, If(value = ReportUnit.Pixels, 96, 100))
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub CreateDocument()
            _ps.Clear()
            _ps.DocName = [GetType]().Name
            Dim r As New ReportRenderer(Me, _ps)
            r.Run()
        End Sub

        Public Sub ShowPreview()
            CreateDocument()
            _ps.ShowPreview()
        End Sub

        ' Printing writes the pages to the output folder (see PrintingSystem.Export).
        Public Sub Print(Optional printerName As String = "")
            CreateDocument()
            _ps.Export()
        End Sub
    End Class

    ' Current rows while rendering: (data member, row) from the report down to the innermost detail report.
    Friend Class ReportContext
        Friend ReadOnly Stack As New List(Of KeyValuePair(Of String, Object))
        Friend Report As XtraReport

        Friend Function Value(member As String) As Object
            Dim i = member.LastIndexOf("."c), path = If(i < 0, "", member.Substring(0, i)), fld = member.Substring(i + 1)
            For j = Stack.Count - 1 To 0 Step -1
                If String.Equals(Stack(j).Key, path, StringComparison.OrdinalIgnoreCase) AndAlso XpDraw.Has(Stack(j).Value, fld) Then Return XpDraw.Field(Stack(j).Value, fld)
            Next
            For j = Stack.Count - 1 To 0 Step -1
                If XpDraw.Has(Stack(j).Value, fld) Then Return XpDraw.Field(Stack(j).Value, fld)
            Next
            Dim rows = XpDraw.Rows(Report.DataSource, path)
            Return If(rows.Count > 0, XpDraw.Field(rows(0), fld), Nothing)
        End Function

        Friend Function Format(b As XRBinding) As String
            Dim v = Value(If(b.DataMember, ""))
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            Return If(String.IsNullOrEmpty(b.FormatString), Convert.ToString(v), String.Format(b.FormatString, v))
        End Function
    End Class

    Friend Class LayoutItem
        Friend Control As XRControl, Bounds As RectangleF, Text As String
    End Class

    ' Lays bands out on pages: report header, group headers, one detail per row (in columns if set) with its
    ' detail reports, group footers, report footer; a band that doesn't fit starts a new page.
    Friend Class ReportRenderer
        Private ReadOnly _report As XtraReport, _ps As PrintingSystem, _ctx As New ReportContext()
        Private ReadOnly _k, _pw, _ph, _ml, _mr, _mt, _mb As Single
        Private _g As Graphics, _y, _rowH As Single, _col As Integer

        Friend Sub New(r As XtraReport, ps As PrintingSystem)
            _report = r : _ps = ps : _ctx.Report = r
            _k = PrintingSystem.Dpi / r.Dpi
            _pw = If(r.PageWidth > 0, r.PageWidth, 8.5F * r.Dpi)
            _ph = If(r.PageHeight > 0, r.PageHeight, 11 * r.Dpi)
            Dim m = If(r.Margins, New DXMargins(r.Dpi, r.Dpi, r.Dpi, r.Dpi))
            _ml = m.Left : _mr = m.Right : _mt = m.Top : _mb = m.Bottom
        End Sub

        Friend Sub Run()
            NewPage()
            PrintReport(_report)
            _g.Dispose()
        End Sub

        Private Function BandOf(Of T As Band)(rb As XtraReportBase) As T
            Return rb.Bands.OfType(Of T)().FirstOrDefault()
        End Function

        Private Sub NewPage()
            _g?.Dispose()
            _g = _ps.AddPage(CInt(_pw * _k), CInt(_ph * _k))
            For Each b In New Band() {BandOf(Of TopMarginBand)(_report), BandOf(Of BottomMarginBand)(_report)}
                If b IsNot Nothing AndAlso b.Visible AndAlso b.Controls.Count > 0 Then
                    Dim h As Single
                    Draw(Layout(b, h), _ml, If(TypeOf b Is TopMarginBand, 0, _ph - _mb))
                End If
            Next
            _y = _mt
        End Sub

        Private Function RowsOf(rb As XtraReportBase) As IList
            Dim m = If(rb.DataMember, "")
            Dim parent = If(_ctx.Stack.Count > 0, TryCast(_ctx.Stack.Last().Value, DataRowView), Nothing)
            If parent IsNot Nothing AndAlso m.Contains(".") Then
                Dim rel = m.Substring(m.LastIndexOf("."c) + 1)
                If parent.Row.Table.ChildRelations.Contains(rel) Then Return parent.CreateChildView(rel)
            End If
            Return XpDraw.Rows(If(rb.DataSource, _report.DataSource), m)
        End Function

        Private Sub PrintReport(rb As XtraReportBase)
            Dim rows = RowsOf(rb)
            If rb IsNot _report AndAlso rows.Count = 0 Then Return
            Dim n = If(rows.Count > 0, rows.Count, _report.ReportPrintOptions.DetailCountOnEmptyDataSource)
            _ctx.Stack.Add(New KeyValuePair(Of String, Object)(rb.DataMember, If(rows.Count > 0, rows(0), Nothing)))
            Dim top = _ctx.Stack.Count - 1
            PrintBand(BandOf(Of ReportHeaderBand)(rb))
            PrintBand(BandOf(Of PageHeaderBand)(rb))
            For Each b In rb.Bands.OfType(Of GroupHeaderBand)()
                PrintBand(b)
            Next
            For i = 0 To n - 1
                _ctx.Stack(top) = New KeyValuePair(Of String, Object)(rb.DataMember, If(i < rows.Count, rows(i), Nothing))
                PrintDetail(BandOf(Of DetailBand)(rb))
                For Each d In rb.Bands.OfType(Of DetailReportBand)()
                    If d.Visible Then
                        Flush()
                        PrintReport(d)
                    End If
                Next
            Next
            For Each b In rb.Bands.OfType(Of GroupFooterBand)()
                PrintBand(b)
            Next
            PrintBand(BandOf(Of ReportFooterBand)(rb))
            Flush()
            _ctx.Stack.RemoveAt(top)
        End Sub

        Private Sub PrintBand(b As Band)
            If b Is Nothing OrElse Not b.Visible Then Return
            Flush()
            Dim h As Single, items = Layout(b, h)
            If _y + h > _ph - _mb + 0.01 AndAlso _y > _mt Then NewPage()
            Draw(items, _ml, _y)
            _y += h
        End Sub

        Private Sub PrintDetail(d As DetailBand)
            If d Is Nothing OrElse Not d.Visible Then Return
            Dim mc = d.MultiColumn, width = _pw - _ml - _mr, n = 1, cw = width
            If mc.Mode = MultiColumnMode.UseColumnCount Then
                n = Math.Max(1, mc.ColumnCount) : cw = (width - mc.ColumnSpacing * (n - 1)) / n
            ElseIf mc.Mode = MultiColumnMode.UseColumnWidth Then
                cw = If(mc.ColumnWidth > 0, mc.ColumnWidth, width)
                n = Math.Max(1, CInt(Math.Floor((width + mc.ColumnSpacing + 0.01) / (cw + mc.ColumnSpacing))))
            End If
            If n = 1 Then
                PrintBand(d) : Return
            End If
            Dim h As Single, items = Layout(d, h)
            If _col = 0 AndAlso _y + h > _ph - _mb + 0.01 AndAlso _y > _mt Then NewPage()
            Draw(items, _ml + _col * (cw + mc.ColumnSpacing), _y)
            _rowH = Math.Max(_rowH, h) : _col += 1
            If _col >= n Then Flush()
        End Sub

        Private Sub Flush()
            If _col > 0 Then _y += _rowH
            _col = 0 : _rowH = 0
        End Sub

        Private Function Layout(b As Band, ByRef h As Single) As List(Of LayoutItem)
            Dim items As New List(Of LayoutItem)
            h = Math.Max(b.HeightF, Place(b.Controls, 0, 0, items))
            Return items
        End Function

        ' Places controls top to bottom; a control that grows pushes down the ones below it.
        Private Function Place(ctrls As IEnumerable(Of XRControl), ox As Single, oy As Single, items As List(Of LayoutItem)) As Single
            Dim bottom = oy, shifts As New List(Of PointF)
            For Each c In ctrls.Where(Function(x) x.Visible).OrderBy(Function(x) x.LocationFloat.Y).ThenBy(Function(x) x.LocationFloat.X).ToList()
                Dim loc = c.LocationFloat, sz = c.SizeF
                Dim dy = shifts.Where(Function(p) p.X <= loc.Y + 0.01F).Select(Function(p) p.Y).DefaultIfEmpty(0).Max()
                Dim x = ox + loc.X, y = oy + loc.Y + dy, h = sz.Height
                Dim t = TryCast(c, XRTable)
                If t IsNot Nothing Then
                    h = PlaceTable(t, x, y, items)
                Else
                    Dim it As New LayoutItem With {.Control = c, .Text = c.ShownText(_ctx)}
                    items.Add(it)
                    If c.Controls.Count > 0 Then
                        Dim cb = Place(c.Controls, x, y, items)
                        If c.CanGrow Then h = Math.Max(h, cb - y)
                    Else
                        h = Math.Max(h, c.Needed(_g, it.Text, sz.Width, _k))
                    End If
                    it.Bounds = New RectangleF(x, y, sz.Width, h)
                End If
                If dy + h - sz.Height > 0 Then shifts.Add(New PointF(loc.Y + sz.Height, dy + h - sz.Height))
                bottom = Math.Max(bottom, y + h)
            Next
            Return bottom
        End Function

        ' Row heights and cell widths follow their weights; a row grows to its tallest cell.
        Private Function PlaceTable(t As XRTable, x As Single, y As Single, items As List(Of LayoutItem)) As Single
            Dim rows = t.Rows.Where(Function(r) r.Visible).ToList(), sw = rows.Sum(Function(r) r.Weight), ry = y
            For Each row In rows
                Dim rh = CSng(t.SizeF.Height * row.Weight / sw), cells = row.Cells.Where(Function(c) c.Visible).ToList()
                Dim cw = cells.Sum(Function(c) c.Weight), cx = x, its As New List(Of LayoutItem)
                For Each cell In cells
                    Dim w = CSng(t.SizeF.Width * cell.Weight / cw)
                    Dim it As New LayoutItem With {.Control = cell, .Text = cell.ShownText(_ctx), .Bounds = New RectangleF(cx, ry, w, 0)}
                    rh = Math.Max(rh, cell.Needed(_g, it.Text, w, _k))
                    its.Add(it) : cx += w
                Next
                For Each it In its
                    it.Bounds.Height = rh
                Next
                items.AddRange(its) : ry += rh
            Next
            Return Math.Max(ry - y, If(rows.Count = 0, t.SizeF.Height, 0))
        End Function

        Private Sub Draw(items As List(Of LayoutItem), ox As Single, oy As Single)
            For Each it In items
                Dim r As New RectangleF((ox + it.Bounds.X) * _k, (oy + it.Bounds.Y) * _k, it.Bounds.Width * _k, it.Bounds.Height * _k)
                _ps.AddText(it.Control.Paint(_g, r, it.Text, _k))
            Next
        End Sub
    End Class
End Namespace
