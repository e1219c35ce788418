' Stand-in for DevExpress XtraPrinting: enums, padding, EAN-13 bar codes, rendered pages (a grid as a table) written as PNG + text files or previewed in a window.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.IO

Namespace DevExpress.XtraPrinting
    Public Enum TextAlignment
        TopLeft = 1
        TopCenter = 2
        TopRight = 4
        MiddleLeft = 16
        MiddleCenter = 32
        MiddleRight = 64
        BottomLeft = 256
        BottomCenter = 512
        BottomRight = 1024
    End Enum

    <Flags> Public Enum BorderSide
        None = 0
        Left = 1
        Top = 2
        Right = 4
        Bottom = 8
        All = 15
    End Enum

    Public Enum ColumnLayout
        DownThenAcross
        AcrossThenDown
    End Enum

    Public Structure PaddingInfo
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
        Public Property Dpi As Single
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer, dpi As Single)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom : Me.Dpi = dpi
        End Sub
        Friend Function Inflate(r As RectangleF) As RectangleF
            Dim k = PrintingSystem.Dpi / If(Dpi > 0, Dpi, 100.0F)
            Return New RectangleF(r.X + Left * k, r.Y + Top * k, Math.Max(1, r.Width - (Left + Right) * k), Math.Max(1, r.Height - (Top + Bottom) * k))
        End Function
    End Structure

    ' A rendered document: page bitmaps (at PrintingSystem.Dpi) and the text drawn on each page.
    Public Class PrintingSystem
        Inherits Component
        Friend Const Dpi As Single = 200
        Friend ReadOnly Pages As New List(Of Bitmap)
        Friend ReadOnly Texts As New List(Of System.Text.StringBuilder)
        Friend DocName As String = "Documento"

        Friend Sub Clear()
            Pages.Clear() : Texts.Clear()
        End Sub

        Friend Function AddPage(width As Integer, height As Integer) As Graphics
            Dim b As New Bitmap(Math.Max(1, width), Math.Max(1, height), System.Drawing.Imaging.PixelFormat.Format24bppRgb)
            b.SetResolution(Dpi, Dpi)
            Pages.Add(b) : Texts.Add(New System.Text.StringBuilder())
            Dim g = Graphics.FromImage(b)
            g.Clear(Color.White) : g.PageUnit = GraphicsUnit.Pixel
            g.SmoothingMode = SmoothingMode.AntiAlias : g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
            Return g
        End Function

        Friend Sub AddText(s As String)
            If Not String.IsNullOrEmpty(s) AndAlso Texts.Count > 0 Then Texts(Texts.Count - 1).AppendLine(s)
        End Sub

        Friend ReadOnly Property AllText As String
            Get
                Dim sb As New System.Text.StringBuilder()
                For i = 0 To Texts.Count - 1
                    sb.AppendLine("--- page " & (i + 1) & " ---").Append(Texts(i))
                Next
                Return sb.ToString()
            End Get
        End Property

        ' Writes <folder>\<name>_NNN.txt and <name>_NNN_pK.png; folder = appSettings ReportOutputFolder or CurDir()\Relatorios.
        Friend Function Export() As String
            Dim dir = System.Configuration.ConfigurationManager.AppSettings("ReportOutputFolder")
            dir = Path.Combine(CurDir(), If(String.IsNullOrEmpty(dir), "Relatorios", dir))
            Directory.CreateDirectory(dir)
            Dim n = 1, baseName As String
            Do
                baseName = Path.Combine(dir, DocName & "_" & n.ToString("000"))
                n += 1
            Loop While File.Exists(baseName & ".txt")
            For i = 0 To Pages.Count - 1
                Pages(i).Save(baseName & "_p" & (i + 1) & ".png", System.Drawing.Imaging.ImageFormat.Png)
            Next
            File.WriteAllText(baseName & ".txt", AllText)
            Return baseName & ".txt"
        End Function

        Friend Sub ShowPreview()
            Dim f As New Form With {.Name = "ReportPreview", .Text = "Visualizar - " & DocName, .Size = New Size(900, 700), .StartPosition = FormStartPosition.CenterScreen}
            Dim bar As New ToolStrip()
            Dim btn As New ToolStripButton("Imprimir") With {.Name = "btnImprimir"}
            AddHandler btn.Click, Sub() Export()
            bar.Items.Add(btn)
            bar.Items.Add(New ToolStripLabel(Pages.Count & " página(s)"))
            Dim pnl As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.Gray}
            For Each p In Pages
                pnl.Controls.Add(New PictureBox With {.Image = p, .SizeMode = PictureBoxSizeMode.Zoom, .BorderStyle = BorderStyle.FixedSingle,
                                 .Size = New Size(CInt(p.Width * 96 / Dpi), CInt(p.Height * 96 / Dpi))})
            Next
            f.Controls.Add(pnl) : f.Controls.Add(bar)
            f.Show()
        End Sub
    End Class

    Public Delegate Sub CreateAreaEventHandler(sender As Object, e As CreateAreaEventArgs)

    Public Class CreateAreaEventArgs
        Inherits EventArgs
        Public ReadOnly Property Graph As BrickGraphics
        Friend Sub New(g As BrickGraphics)
            Graph = g
        End Sub
    End Class

    ' Draws into one area of a page; coordinates in 1/96 inch from the area's top left.
    Public Class BrickGraphics
        Private ReadOnly _g As Graphics, _ps As PrintingSystem, _area As RectangleF
        Public Property Font As Font = New Font("Tahoma", 10)
        Public ReadOnly Property ClientPageSize As SizeF
            Get
                Return New SizeF(_area.Width * 96 / PrintingSystem.Dpi, _area.Height * 96 / PrintingSystem.Dpi)
            End Get
        End Property
        Friend Sub New(g As Graphics, ps As PrintingSystem, area As RectangleF)
            _g = g : _ps = ps : _area = area
        End Sub
        Public Sub DrawString(text As String, foreColor As Color, rect As RectangleF, sides As BorderSide)
            Dim k = PrintingSystem.Dpi / 96
            Dim r As New RectangleF(_area.X + rect.X * k, _area.Y + rect.Y * k, rect.Width * k, rect.Height * k)
            XpDraw.Borders(_g, r, sides, Color.Black)
            Using f As New Font(Font.FontFamily, Font.SizeInPoints * PrintingSystem.Dpi / 72, Font.Style, GraphicsUnit.Pixel)
                XpDraw.Text(_g, text, f, r, TextAlignment.MiddleLeft, True, 0, foreColor)
            End Using
            _ps.AddText(text)
        End Sub
    End Class

    ' Prints a component (a ChartControl or any Control) on one page.
    Public Class PrintableComponentLink
        Inherits Component
        Private ReadOnly _ps As PrintingSystem
        Public Property Component As Object
        Public Property Margins As New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Public Property Landscape As Boolean
        Public Event CreateMarginalHeaderArea As CreateAreaEventHandler
        Public Sub New(ps As PrintingSystem)
            _ps = If(ps, New PrintingSystem())
        End Sub
        Public Sub CreateDocument()
            Dim k = PrintingSystem.Dpi / 100, w = If(Landscape, 1100, 850) * k, h = If(Landscape, 850, 1100) * k
            Dim m = Margins
            _ps.Clear()
            Dim ctl = TryCast(Component, Control)
            If ctl IsNot Nothing Then _ps.DocName = ctl.Name
            Using g = _ps.AddPage(CInt(w), CInt(h))
                RaiseEvent CreateMarginalHeaderArea(Me, New CreateAreaEventArgs(New BrickGraphics(g, _ps, New RectangleF(m.Left * k, 0, w - (m.Left + m.Right) * k, m.Top * k))))
                Dim client As New RectangleF(m.Left * k, m.Top * k, w - (m.Left + m.Right) * k, h - (m.Top + m.Bottom) * k)
                Dim chart = TryCast(Component, DevExpress.XtraCharts.ChartControl)
                If ctl Is Nothing Then Return
                Dim dg = FindGrid(ctl)
                If dg IsNot Nothing Then
                    PrintGrid(g, dg, client, CInt(w), CInt(h))
                    Return
                End If
                Dim sz = ctl.Size
                If chart Is Nothing OrElse chart.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch Then sz = New Size(CInt(client.Width * 96 / PrintingSystem.Dpi), CInt(client.Height * 96 / PrintingSystem.Dpi))
                Using b As New Bitmap(Math.Max(1, sz.Width), Math.Max(1, sz.Height))
                    If chart IsNot Nothing Then
                        Using cg = Graphics.FromImage(b)
                            chart.DrawChart(cg, New Rectangle(Point.Empty, sz))
                        End Using
                        _ps.AddText(chart.ChartText())
                    Else
                        ctl.DrawToBitmap(b, New Rectangle(Point.Empty, sz))
                    End If
                    g.DrawImage(b, client.X, client.Y, sz.Width * PrintingSystem.Dpi / 96, sz.Height * PrintingSystem.Dpi / 96)
                End Using
            End Using
        End Sub
        ' A grid (a GridControl holds a DataGridView) prints as a table: its visible columns and the rows shown, page after page.
        Private Shared Function FindGrid(c As Control) As DataGridView
            Return If(TryCast(c, DataGridView), c.Controls.Cast(Of Control)().Select(AddressOf FindGrid).FirstOrDefault(Function(x) x IsNot Nothing))
        End Function

        Private Sub PrintGrid(g As Graphics, d As DataGridView, client As RectangleF, w As Integer, h As Integer)
            Dim cols = d.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
            Dim tw = Math.Max(1, cols.Sum(Function(c) c.Width)), y = client.Y, extra As New List(Of Graphics)
            Using f As New Font(d.Font.FontFamily, d.Font.SizeInPoints * PrintingSystem.Dpi / 72, GraphicsUnit.Pixel), fb As New Font(f, FontStyle.Bold)
                Dim rh = f.GetHeight(g) * 1.4F
                Dim linha = Sub(textos As String(), fonte As Font)
                                If y + rh > client.Bottom AndAlso y > client.Y Then
                                    g = _ps.AddPage(w, h) : extra.Add(g) : y = client.Y
                                End If
                                Dim x = client.X
                                For i = 0 To cols.Count - 1
                                    Dim r As New RectangleF(x, y, client.Width * cols(i).Width / tw, rh)
                                    XpDraw.Borders(g, r, BorderSide.All, Color.Black)
                                    XpDraw.Text(g, textos(i), fonte, RectangleF.Inflate(r, -4, 0), TextAlignment.MiddleLeft, False, 0, Color.Black)
                                    x += r.Width
                                Next
                                _ps.AddText(String.Join(" | ", textos))
                                y += rh
                            End Sub
                linha(cols.Select(Function(c) c.HeaderText).ToArray(), fb)
                For Each row As DataGridViewRow In d.Rows
                    If Not row.IsNewRow AndAlso row.Visible Then linha(cols.Select(Function(c) Convert.ToString(row.Cells(c.Index).FormattedValue)).ToArray(), f)
                Next
            End Using
            extra.ForEach(Sub(x) x.Dispose())
        End Sub

        Public Sub ShowPreview()
            If _ps.Pages.Count = 0 Then CreateDocument()
            _ps.ShowPreview()
        End Sub
    End Class

    ' Drawing and data helpers shared by the report, chart and link stand-ins.
    Friend Module XpDraw
        ' A DXFont (size in points) as a GDI font sized in page pixels.
        Friend Function GdiFont(f As DevExpress.Drawing.DXFont) As Font
            Const k = PrintingSystem.Dpi / 72
            If f Is Nothing Then Return New Font("Arial", 9.75F * k, GraphicsUnit.Pixel)
            Return New Font(f.Name, Math.Max(1, f.Size * k), CType(f.Style, FontStyle), GraphicsUnit.Pixel)
        End Function

        Friend Function Format(a As TextAlignment, wrap As Boolean) As StringFormat
            Dim sf As New StringFormat()
            Dim v = CInt(a)
            sf.Alignment = If((v And &H222) <> 0, StringAlignment.Center, If((v And &H444) <> 0, StringAlignment.Far, StringAlignment.Near))
            sf.LineAlignment = If(v >= 256, StringAlignment.Far, If(v >= 16, StringAlignment.Center, StringAlignment.Near))
            If Not wrap Then sf.FormatFlags = StringFormatFlags.NoWrap
            sf.Trimming = StringTrimming.None
            Return sf
        End Function

        Friend Sub Text(g As Graphics, s As String, f As Font, r As RectangleF, a As TextAlignment, wrap As Boolean, angle As Single, c As Color)
            If String.IsNullOrEmpty(s) Then Return
            Using br = New SolidBrush(c), sf = Format(a, wrap)
                TextIn(g, s, f, r, sf, angle, br)
            End Using
        End Sub

        Friend Sub TextIn(g As Graphics, s As String, f As Font, r As RectangleF, sf As StringFormat, angle As Single, br As Brush)
            If angle = 0 Then
                g.DrawString(s, f, br, r, sf) : Return
            End If
            Dim st = g.Save()
            g.TranslateTransform(r.X + r.Width / 2, r.Y + r.Height / 2)
            g.RotateTransform(-angle)
            Dim swap = Math.Abs(Math.Sin(angle * Math.PI / 180)) > 0.7
            Dim w = If(swap, r.Height, r.Width), h = If(swap, r.Width, r.Height)
            g.DrawString(s, f, br, New RectangleF(-w / 2, -h / 2, w, h), sf)
            g.Restore(st)
        End Sub

        Friend Sub Borders(g As Graphics, r As RectangleF, sides As BorderSide, c As Color)
            If sides = BorderSide.None Then Return
            Using p As New Pen(c, PrintingSystem.Dpi / 96)
                If (sides And BorderSide.Left) <> 0 Then g.DrawLine(p, r.Left, r.Top, r.Left, r.Bottom)
                If (sides And BorderSide.Top) <> 0 Then g.DrawLine(p, r.Left, r.Top, r.Right, r.Top)
                If (sides And BorderSide.Right) <> 0 Then g.DrawLine(p, r.Right, r.Top, r.Right, r.Bottom)
                If (sides And BorderSide.Bottom) <> 0 Then g.DrawLine(p, r.Left, r.Bottom, r.Right, r.Bottom)
            End Using
        End Sub

        ' Rows of a data source: DataSet (+ member, or its first table), DataTable, DataView, BindingSource, IList...
        Friend Function Rows(src As Object, member As String) As IList
            If src Is Nothing Then Return New List(Of Object)
            Dim dt = TryCast(src, DataTable), ds = TryCast(src, DataSet)
            If dt IsNot Nothing Then Return dt.DefaultView
            If ds IsNot Nothing AndAlso String.IsNullOrEmpty(member) Then
                If ds.Tables.Count = 0 Then Return New List(Of Object)
                Return ds.Tables(0).DefaultView
            End If
            Try
                Dim l = ListBindingHelper.GetList(src, If(member, ""))
                Return If(TryCast(l, IList), New List(Of Object) From {l})
            Catch
                Return New List(Of Object)
            End Try
        End Function

        Friend Function Has(row As Object, field As String) As Boolean
            Dim drv = TryCast(row, DataRowView)
            If drv IsNot Nothing Then Return drv.Row.Table.Columns.Contains(field)
            Return row IsNot Nothing AndAlso TypeDescriptor.GetProperties(row).Find(field, True) IsNot Nothing
        End Function

        Friend Function Field(row As Object, name As String) As Object
            If Not Has(row, name) Then Return Nothing
            Dim drv = TryCast(row, DataRowView)
            If drv IsNot Nothing Then Return drv(name)
            Return TypeDescriptor.GetProperties(row).Find(name, True).GetValue(row)
        End Function
    End Module
End Namespace

Namespace DevExpress.XtraPrinting.BarCode
    Public Enum BarCodeOrientation
        Normal
        UpsideDown
        RotateLeft
        RotateRight
    End Enum

    Public MustInherit Class BarCodeGeneratorBase
        ' Modules of the symbol (True = bar) and the human-readable text; Nothing when the data can't be encoded.
        Friend MustOverride Function Encode(data As String, ByRef shown As String) As Boolean()
    End Class

    Public Class EAN13Generator
        Inherits BarCodeGeneratorBase
        Private Const L As String = "0001101001100100100110111101010001101100010101111011101101101110001011"
        Private Shared ReadOnly Parity As String() = {"LLLLLL", "LLGLGG", "LLGGLG", "LLGGGL", "LGLLGG", "LGGLLG", "LGGGLL", "LGLGGL", "LGLGLG", "LGGLGL"}
        Friend Overrides Function Encode(data As String, ByRef shown As String) As Boolean()
            data = If(data, "").Trim()
            If data.Length = 0 OrElse data.Length > 13 OrElse Not data.All(AddressOf Char.IsDigit) Then Return Nothing
            data = data.PadLeft(12, "0"c).Substring(0, 12)
            Dim sum = 0
            For i = 0 To 11
                sum += (AscW(data(i)) - 48) * If(i Mod 2 = 0, 1, 3)
            Next
            data &= ((10 - sum Mod 10) Mod 10).ToString()
            shown = data
            Dim bits As New System.Text.StringBuilder("101")
            For i = 1 To 12
                Dim d = AscW(data(i)) - 48, lc = L.Substring(d * 7, 7)
                Dim rc = New String(lc.Select(Function(ch) If(ch = "0"c, "1"c, "0"c)).ToArray())
                If i = 7 Then bits.Append("01010")
                If i > 6 Then
                    bits.Append(rc)
                ElseIf Parity(AscW(data(0)) - 48)(i - 1) = "L"c Then
                    bits.Append(lc)
                Else
                    bits.Append(StrReverse(rc))
                End If
            Next
            bits.Append("101")
            Return bits.ToString().Select(Function(ch) ch = "1"c).ToArray()
        End Function
    End Class
End Namespace
