' Stand-in for DevExpress XtraCharts: a chart control that draws its series (bars, lines) from its data source with System.Drawing.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraCharts.Printing
    Public Enum PrintSizeMode
        None
        Stretch
        Zoom
    End Enum
End Namespace

Namespace DevExpress.XtraCharts
    Public Enum ScaleType
        Qualitative
        Numerical
        DateTime
        Auto
    End Enum

    Public Enum DashStyle
        Empty
        Solid
        Dash
        Dot
        DashDot
        DashDotDot
    End Enum

    Public Enum FillMode
        Empty
        Solid
        Gradient
        Hatch
    End Enum

    Public Enum MarkerKind
        Square
        Diamond
        Triangle
        Circle
    End Enum

    Public Enum BarSeriesLabelPosition
        Top
        Center
        TopInside
        BottomInside
    End Enum

    Public Class ChartElement
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LineStyle
        Public Property DashStyle As DashStyle = DashStyle.Solid
        Public Property Thickness As Integer = 2
        Friend Function Pen(c As Color) As Pen
            Dim p As New Pen(c, Thickness)
            If DashStyle > DashStyle.Solid Then p.DashStyle = CType(DashStyle - 1, System.Drawing.Drawing2D.DashStyle)
            Return p
        End Function
    End Class

    Public Class MarkerOptions
        Public Property Kind As MarkerKind
    End Class

    Public Class BorderOptions
        Public Property Color As Color
        Public Property Visibility As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class FillStyle
        Public Property FillMode As FillMode
    End Class

    Public Class SeriesViewBase
        Inherits ChartElement
        Public Property Color As Color
    End Class

    Public Class SideBySideBarSeriesView
        Inherits SeriesViewBase
        Public ReadOnly Property Border As New BorderOptions()
        Public ReadOnly Property FillStyle As New FillStyle()
    End Class

    Public Class LineSeriesView
        Inherits SeriesViewBase
        Public ReadOnly Property LineMarkerOptions As New MarkerOptions()
        Public ReadOnly Property LineStyle As New LineStyle()
        Public Property MarkerVisibility As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class SeriesLabelBase
        Inherits ChartElement
    End Class

    Public Class SideBySideBarSeriesLabel
        Inherits SeriesLabelBase
        Public Property Position As BarSeriesLabelPosition
    End Class

    Public Class TopNOptions
        Public Property Count As Integer = 5
        Public Property ShowOthers As Boolean = True
    End Class

    Public Class SeriesBase
        Inherits ChartElement
        Public Property ArgumentScaleType As ScaleType
    End Class

    ' One series: its points are (ArgumentDataMember, first of ValueDataMembers) of each row of its data source.
    Public Class Series
        Inherits SeriesBase
        Friend Chart As ChartControl
        Private _name As String = "", _visible As Boolean = True
        Public Property LegendText As String = ""
        Public Property ArgumentDataMember As String = ""
        Public Property ValueDataMembersSerializable As String = ""
        Public Property DataSource As Object
        Public Property LabelsVisibility As DefaultBoolean = DefaultBoolean.Default
        Public Property SeriesID As Integer
        Public Property View As SeriesViewBase
        Public Property Label As SeriesLabelBase
        Public ReadOnly Property TopNOptions As New TopNOptions()

        ' Renaming or hiding a series redraws its chart.
        Public Property Name As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = value : Chart?.Invalidate()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Chart?.Invalidate()
            End Set
        End Property

        Friend ReadOnly Property Caption As String
            Get
                Return If(String.IsNullOrEmpty(LegendText), Name, LegendText)
            End Get
        End Property

        Friend Function Points(chartSource As Object) As List(Of KeyValuePair(Of String, Double))
            Dim res As New List(Of KeyValuePair(Of String, Double))
            Dim vm = ValueDataMembersSerializable.Split(";"c)(0)
            For Each row In XpDraw.Rows(If(DataSource, chartSource), "")
                Dim v = XpDraw.Field(row, vm), a = XpDraw.Field(row, ArgumentDataMember)
                If v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso IsNumeric(v) Then res.Add(New KeyValuePair(Of String, Double)(Convert.ToString(a), CDbl(v)))
            Next
            Return res
        End Function
    End Class

    Public Class SeriesCollection
        Inherits System.Collections.ObjectModel.Collection(Of Series)
        Public Overloads Default ReadOnly Property Item(name As String) As Series
            Get
                Return Me.FirstOrDefault(Function(s) s.Name = name)
            End Get
        End Property
    End Class

    Public Class ChartTitle
        Inherits ChartElement
        Public Property Text As String = ""
        Public Property TitleID As Integer
    End Class

    Public Class Legend
        Public Property LegendID As Integer
        Public Property Name As String
    End Class

    Public Class ConstantLineTitle
        Public Property DXFont As DevExpress.Drawing.DXFont
        Public Property Text As String = ""
        Public Property TextColor As Color = Color.Black
        Public Property Visible As Boolean = True
    End Class

    Public Class ConstantLine
        Inherits ChartElement
        Public Property AxisValueSerializable As String = "0"
        Public Property Color As Color = Color.Red
        Public Property ConstantLineID As Integer
        Public Property LegendText As String
        Public Property Name As String
        Public Property Visible As Boolean = True
        Public ReadOnly Property LineStyle As New LineStyle()
        Public ReadOnly Property Title As New ConstantLineTitle()
        Friend ReadOnly Property Value As Double
            Get
                Dim v As Double
                Double.TryParse(AxisValueSerializable, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, v)
                Return v
            End Get
        End Property
    End Class

    Public Class Axis
        Public Property VisibleInPanesSerializable As String
        Public ReadOnly Property ConstantLines As New List(Of ConstantLine)
    End Class

    Public Class Diagram
        Inherits ChartElement
    End Class

    Public Class XYDiagram
        Inherits Diagram
        Public ReadOnly Property AxisX As New Axis()
        Public ReadOnly Property AxisY As New Axis()
    End Class

    Public Class ChartOptionsPrint
        Public Property SizeMode As Printing.PrintSizeMode
    End Class

    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize
        Private Shared ReadOnly Palette As Color() = {Color.FromArgb(79, 129, 189), Color.FromArgb(192, 80, 77), Color.FromArgb(155, 187, 89), Color.FromArgb(128, 100, 162), Color.FromArgb(75, 172, 198), Color.FromArgb(247, 150, 70)}
        Private _source As Object
        Public ReadOnly Property Series As New SeriesCollection()
        Public ReadOnly Property SeriesTemplate As New SeriesBase()
        Public ReadOnly Property Titles As New List(Of ChartTitle)
        Public ReadOnly Property Legend As New Legend()
        Public ReadOnly Property OptionsPrint As New ChartOptionsPrint()
        Public Property Diagram As Diagram

        Public Sub New()
            DoubleBuffered = True : ResizeRedraw = True : BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each s In Series
                Hook(s.DataSource)
            Next
        End Sub

        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value : Hook(value) : Invalidate()
            End Set
        End Property

        Public Shadows Property DataBindings As ControlBindingsCollection
            Get
                Return MyBase.DataBindings
            End Get
            Set(value As ControlBindingsCollection)
            End Set
        End Property

        Public Property SeriesSerializable As DevExpress.XtraCharts.Series()
            Get
                Return Series.ToArray()
            End Get
            Set(value As DevExpress.XtraCharts.Series())
                Series.Clear()
                For Each s In value
                    Series.Add(s) : s.Chart = Me
                Next
            End Set
        End Property

        Private Sub Hook(src As Object)
            Dim bl = TryCast(XpDraw.Rows(src, ""), IBindingList)
            If bl IsNot Nothing Then AddHandler bl.ListChanged, Sub() Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            DrawChart(e.Graphics, ClientRectangle)
        End Sub

        Private Function ColorOf(s As DevExpress.XtraCharts.Series) As Color
            Return If(s.View IsNot Nothing AndAlso Not s.View.Color.IsEmpty, s.View.Color, Palette(Series.IndexOf(s) Mod Palette.Length))
        End Function

        ' Titles on top, legend at the right, value grid with the category names under the plot.
        Friend Sub DrawChart(g As Graphics, r As Rectangle)
            g.Clear(Color.White) : g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
            Dim f = Font, area As RectangleF = r, center As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
            Using tf As New Font(f.FontFamily, 14)
                For Each t In Titles
                    Dim th = g.MeasureString(t.Text, tf).Height
                    g.DrawString(t.Text, tf, Brushes.Black, New RectangleF(area.X, area.Y, area.Width, th), center)
                    area.Y += th : area.Height -= th
                Next
            End Using
            Dim vis = Series.Where(Function(s) s.Visible).ToList(), pts = vis.Select(Function(s) s.Points(_source)).ToList()
            If vis.Count > 0 Then
                Dim lw = vis.Max(Function(s) g.MeasureString(s.Caption, f).Width) + 24, ly = area.Y + 10
                For Each s In vis
                    Using b As New SolidBrush(ColorOf(s))
                        g.FillRectangle(b, area.Right - lw, ly + 2, 10, 10)
                    End Using
                    g.DrawString(s.Caption, f, Brushes.Black, area.Right - lw + 14, ly)
                    ly += f.Height + 4
                Next
                area.Width -= lw + 6
            End If
            Dim consts = If(TryCast(Diagram, XYDiagram)?.AxisY.ConstantLines.Where(Function(c) c.Visible).ToList(), New List(Of ConstantLine))
            Dim vals = pts.SelectMany(Function(p) p.Select(Function(kv) kv.Value)).Concat(consts.Select(Function(c) c.Value)).ToList()
            Dim maxV = Math.Max(0, If(vals.Count > 0, vals.Max(), 0)), minV = Math.Min(0, If(vals.Count > 0, vals.Min(), 0))
            If maxV = minV Then maxV = minV + 1
            Dim yw = g.MeasureString(maxV.ToString("N0"), f).Width + 6
            Dim plot As New RectangleF(area.X + yw, area.Y + 10, Math.Max(10, area.Width - yw - 10), Math.Max(10, area.Height - 14 - f.Height * 2))
            Dim yOf = Function(v As Double) CSng(plot.Bottom - (v - minV) / (maxV - minV) * plot.Height)
            For i = 0 To 5
                Dim v = minV + (maxV - minV) * i / 5, yy = yOf(v)
                g.DrawLine(Pens.LightGray, plot.Left, yy, plot.Right, yy)
                g.DrawString(v.ToString("N0"), f, Brushes.Black, area.X, yy - f.Height / 2.0F)
            Next
            g.DrawLine(Pens.Black, plot.Left, plot.Top, plot.Left, plot.Bottom)
            g.DrawLine(Pens.Black, plot.Left, yOf(0), plot.Right, yOf(0))
            Dim args = pts.SelectMany(Function(p) p.Select(Function(kv) kv.Key)).Distinct().ToList()
            Dim cw = plot.Width / Math.Max(1, args.Count)
            For i = 0 To args.Count - 1
                g.DrawString(args(i), f, Brushes.Black, New RectangleF(plot.X + i * cw, plot.Bottom + 2, cw, f.Height * 2), New StringFormat With {.Alignment = StringAlignment.Center})
            Next
            Dim barSeries = vis.Where(Function(s) Not TypeOf s.View Is LineSeriesView).ToList(), bw = cw * 0.8F / Math.Max(1, barSeries.Count)
            For Each si In Enumerable.Range(0, vis.Count).OrderBy(Function(i) TypeOf vis(i).View Is LineSeriesView)
                Dim s = vis(si), c = ColorOf(s), lv = TryCast(s.View, LineSeriesView), prev As PointF? = Nothing
                Dim bv = TryCast(s.View, SideBySideBarSeriesView), bi = barSeries.IndexOf(s)
                For Each kv In pts(si)
                    Dim ci = args.IndexOf(kv.Key), y1 = yOf(kv.Value), y0 = yOf(0), txt = kv.Value.ToString("#,##0.##")
                    If lv Is Nothing Then
                        Dim rc As New RectangleF(plot.X + ci * cw + cw * 0.1F + bi * bw, Math.Min(y0, y1), bw, Math.Abs(y1 - y0))
                        Using br As Brush = If(bv IsNot Nothing AndAlso bv.FillStyle.FillMode = FillMode.Hatch, New System.Drawing.Drawing2D.HatchBrush(System.Drawing.Drawing2D.HatchStyle.ForwardDiagonal, c, Color.White), New SolidBrush(c))
                            g.FillRectangle(br, rc)
                        End Using
                        If bv IsNot Nothing AndAlso bv.Border.Visibility = DefaultBoolean.True Then g.DrawRectangle(New Pen(If(bv.Border.Color.IsEmpty, Color.Black, bv.Border.Color)), rc.X, rc.Y, rc.Width, rc.Height)
                        Dim inside = TypeOf s.Label Is SideBySideBarSeriesLabel AndAlso DirectCast(s.Label, SideBySideBarSeriesLabel).Position = BarSeriesLabelPosition.Center
                        If s.LabelsVisibility = DefaultBoolean.True Then g.DrawString(txt, f, Brushes.Black, New RectangleF(rc.X - 20, If(inside, rc.Y, rc.Y - f.Height - 2), rc.Width + 40, If(inside, rc.Height, f.Height)), center)
                    Else
                        Dim p As New PointF(plot.X + ci * cw + cw / 2, y1)
                        Using pen = lv.LineStyle.Pen(c)
                            If prev.HasValue Then g.DrawLine(pen, prev.Value, p)
                        End Using
                        If lv.MarkerVisibility = DefaultBoolean.True Then g.FillRectangle(New SolidBrush(c), p.X - 4, p.Y - 4, 8, 8)
                        If s.LabelsVisibility = DefaultBoolean.True Then g.DrawString(txt, f, Brushes.Black, p.X + 4, p.Y - f.Height - 4)
                        prev = p
                    End If
                Next
            Next
            For Each cl In consts
                Using pen = cl.LineStyle.Pen(cl.Color)
                    g.DrawLine(pen, plot.Left, yOf(cl.Value), plot.Right, yOf(cl.Value))
                End Using
                If cl.Title.Visible Then g.DrawString(cl.Title.Text, f, New SolidBrush(cl.Title.TextColor), plot.Left + 4, yOf(cl.Value) - f.Height - 2)
            Next
        End Sub

        ' The chart as text: titles, then "series: argument = value" per point.
        Friend Function ChartText() As String
            Dim sb As New System.Text.StringBuilder()
            For Each t In Titles
                sb.AppendLine(t.Text)
            Next
            For Each s In Series.Where(Function(x) x.Visible)
                For Each kv In s.Points(_source)
                    sb.AppendLine(s.Caption & ": " & kv.Key & " = " & kv.Value.ToString("N2"))
                Next
            Next
            Return sb.ToString().TrimEnd()
        End Function
    End Class
End Namespace
