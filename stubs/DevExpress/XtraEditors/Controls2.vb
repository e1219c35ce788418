' Stand-in for DevExpress WinForms (XtraEditors): form, buttons, labels, panels, group boxes and format rules on WinForms controls.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    ' Puts an appearance's font, colours and alignment on a WinForms control (only what differs, so it is cheap to repeat).
    Friend Module Look
        Sub Apply(a As AppearanceObject, c As Control, Optional colors As Boolean = False)
            If a Is Nothing Then Return
            If a.Options.UseFont AndAlso a.Font IsNot Nothing AndAlso Not a.Font.Equals(c.Font) Then c.Font = a.Font
            If colors AndAlso Not a.ForeColor.IsEmpty AndAlso a.ForeColor <> c.ForeColor Then c.ForeColor = a.ForeColor
            If colors AndAlso Not a.BackColor.IsEmpty AndAlso a.BackColor <> c.BackColor Then c.BackColor = a.BackColor
        End Sub

        Function Alignment(a As AppearanceObject, Optional def As ContentAlignment = ContentAlignment.TopLeft) As ContentAlignment
            Dim t = a.TextOptions, col = CInt(Math.Log(def, 2)) Mod 4, row = CInt(Math.Log(def, 2)) \ 4
            If t.HAlignment = HorzAlignment.Near Then col = 0
            If t.HAlignment = HorzAlignment.Center Then col = 1
            If t.HAlignment = HorzAlignment.Far Then col = 2
            If t.VAlignment = VertAlignment.Top Then row = 0
            If t.VAlignment = VertAlignment.Center Then row = 1
            If t.VAlignment = VertAlignment.Bottom Then row = 2
            Return CType(1 << (row * 4 + col), ContentAlignment)
        End Function

        Sub Align(a As AppearanceObject, c As Control)
            Dim h = a.TextOptions.HAlignment
            Dim ha = If(h = HorzAlignment.Center, HorizontalAlignment.Center, If(h = HorzAlignment.Far, HorizontalAlignment.Right, HorizontalAlignment.Left))
            If TypeOf c Is TextBox Then DirectCast(c, TextBox).TextAlign = ha
        End Sub
    End Module

    Public Class FormIconOptions
        Public Property ShowIcon As Boolean = True
    End Class

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property IconOptions As New FormIconOptions
        Public ReadOnly Property Appearance As New AppearanceObject

        ' The vendor's controls draw in Tahoma 8.25 unless told otherwise; the forms were laid out with it.
        Public Sub New()
            Font = New Font("Tahoma", 8.25F)
        End Sub

        Private _carregando, _fechar As Boolean

        Protected Overrides Sub OnLoad(e As EventArgs)
            If Not IconOptions.ShowIcon Then ShowIcon = False
            Look.Apply(Appearance, Me, True)
            _carregando = True
            Try
                MyBase.OnLoad(e)
            Finally
                _carregando = False
            End Try
            If _fechar Then BeginInvoke(New MethodInvoker(AddressOf Dispose))
        End Sub

        ' WinForms on Mono can't dispose a form inside its own Load, nor end a modal loop by Dispose:
        ' the first disposes the form once Load returns (so a default instance is made anew at its next
        ' call), the second closes it before disposing.
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _carregando Then
                _fechar = True
                Return
            End If
            _fechar = False
            If disposing AndAlso Modal AndAlso Visible Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Enum ImageLocation
        [Default]
        TopLeft
        TopCenter
        MiddleLeft
        MiddleCenter
        MiddleRight
        MiddleBottom
    End Enum

    Public Enum ImageAlignToText
        None
        LeftCenter
        RightCenter
        TopCenter
    End Enum

    Public Class SimpleButtonImageOptions
        Public Property Image As Image
        Public Property SvgImage As Svg.SvgImage
        Public Property Location As ImageLocation
        Public Property ImageToTextAlignment As ImageAlignToText
    End Class

    Public Class SimpleButton
        Inherits Button
        Private Shared _tips As ToolTip
        Private _tip As String
        Private _hot As Boolean
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceHovered As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions
        Public Property ButtonStyle As BorderStyles = BorderStyles.Default
        Public Property AllowFocus As Boolean = True
        Public Property AllowHtmlTextInToolTip As DefaultBoolean

        Public Sub New()
            BackColor = SystemColors.Control
        End Sub

        Public Shadows Property Image As Image
            Get
                Return ImageOptions.Image
            End Get
            Set(value As Image)
                ImageOptions.Image = value
                Invalidate()
            End Set
        End Property

        Public Property ImageLocation As ImageLocation
            Get
                Return ImageOptions.Location
            End Get
            Set(value As ImageLocation)
                ImageOptions.Location = value
                Invalidate()
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return _tip
            End Get
            Set(value As String)
                _tip = value
                If _tips Is Nothing Then _tips = New ToolTip
                _tips.SetToolTip(Me, value)
            End Set
        End Property

        ' Brings the WinForms button in line with the appearance and image options (run before each paint).
        Private Sub ApplyLook()
            Look.Apply(Appearance, Me, True)
            If _hot AndAlso Enabled AndAlso Not AppearanceHovered.BackColor.IsEmpty Then
                If BackColor <> AppearanceHovered.BackColor Then BackColor = AppearanceHovered.BackColor
            End If
            Dim fs = If(ButtonStyle = BorderStyles.Default OrElse ButtonStyle = BorderStyles.Style3D, FlatStyle.Standard, FlatStyle.Flat)
            If FlatStyle <> fs Then FlatStyle = fs
            If fs = FlatStyle.Flat Then
                Dim bs = If(ButtonStyle = BorderStyles.NoBorder, 0, 1)
                If FlatAppearance.BorderSize <> bs Then FlatAppearance.BorderSize = bs
            End If
            If MyBase.Image IsNot ImageOptions.Image Then MyBase.Image = ImageOptions.Image
            If MyBase.Image IsNot Nothing Then
                Dim rel = TextImageRelation.ImageBeforeText
                Select Case ImageOptions.Location
                    Case ImageLocation.TopCenter, ImageLocation.TopLeft : rel = TextImageRelation.ImageAboveText
                    Case ImageLocation.MiddleRight : rel = TextImageRelation.TextBeforeImage
                    Case ImageLocation.MiddleBottom : rel = TextImageRelation.TextAboveImage
                    Case ImageLocation.MiddleCenter : rel = If(Text = "", TextImageRelation.Overlay, TextImageRelation.ImageBeforeText)
                End Select
                If TextImageRelation <> rel Then TextImageRelation = rel
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ApplyLook()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            ApplyLook()
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            _hot = True
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            _hot = False
            BackColor = If(Appearance.BackColor.IsEmpty, SystemColors.Control, Appearance.BackColor)
            MyBase.OnMouseLeave(e)
        End Sub
    End Class

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Class LabelControl
        Inherits Label
        Private _mode As LabelAutoSizeMode
        Private _bs As BorderStyles = BorderStyles.Default
        Public ReadOnly Property Appearance As New AppearanceObject

        Public Sub New()
            AutoSize = True
        End Sub

        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _mode
            End Get
            Set(value As LabelAutoSizeMode)
                _mode = value
                AutoSize = value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal
                FitHeight()
            End Set
        End Property

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _bs
            End Get
            Set(value As BorderStyles)
                _bs = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder OrElse value = BorderStyles.Default, System.Windows.Forms.BorderStyle.None,
                                     If(value = BorderStyles.Style3D, System.Windows.Forms.BorderStyle.Fixed3D, System.Windows.Forms.BorderStyle.FixedSingle))
            End Set
        End Property

        ' Vertical mode keeps the width and grows the height to the wrapped text.
        Private Sub FitHeight()
            If _mode <> LabelAutoSizeMode.Vertical OrElse Width <= 0 Then Return
            Dim h = TextRenderer.MeasureText(Text, Font, New Size(Width - Padding.Horizontal, Integer.MaxValue), TextFormatFlags.WordBreak).Height + Padding.Vertical
            If h <> Height Then Height = h
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            FitHeight()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ApplyLook()
            FitHeight()
        End Sub

        ' The control's colours are its appearance's, as in the vendor's controls: the one set last shows.
        Public Overrides Property ForeColor As Color
            Get
                Return MyBase.ForeColor
            End Get
            Set(value As Color)
                If Appearance IsNot Nothing Then Appearance.ForeColor = value
                MyBase.ForeColor = value
            End Set
        End Property

        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If Appearance IsNot Nothing Then Appearance.BackColor = value
                MyBase.BackColor = value
            End Set
        End Property

        Private Sub ApplyLook()
            Look.Apply(Appearance, Me, True)
            Dim al = Look.Alignment(Appearance)
            If TextAlign <> al Then TextAlign = al
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            ApplyLook()
            MyBase.OnPaintBackground(e)
        End Sub

        ' Mono's Label leaves out a line taller than the label; the vendor's label draws it, clipped.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r = New Rectangle(Padding.Left, Padding.Top, ClientSize.Width - Padding.Horizontal, ClientSize.Height - Padding.Vertical)
            If AutoSize OrElse Text = "" OrElse Font.Height <= r.Height Then Return
            Dim i = CInt(Math.Log(TextAlign, 2))
            Using sf As New StringFormat With {.Alignment = CType(i Mod 4, StringAlignment), .LineAlignment = CType(i \ 4, StringAlignment)}, b As New SolidBrush(If(Enabled, ForeColor, SystemColors.GrayText))
                e.Graphics.DrawString(Text, Font, b, r, sf)
            End Using
        End Sub
    End Class

    Public Class HyperlinkLabelControl
        Inherits LabelControl
        Public Event HyperlinkClick(sender As Object, e As HyperlinkClickEventArgs)

        Public Sub New()
            Cursor = Cursors.Hand
            ForeColor = Color.Blue
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            RaiseEvent HyperlinkClick(Me, New HyperlinkClickEventArgs With {.Text = Text, .Link = Text, .MouseArgs = e})
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Not Font.Underline Then
                Appearance.Font = New Font(Font, Font.Style Or FontStyle.Underline)
                Font = Appearance.Font
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Private _bs As BorderStyles = BorderStyles.Default
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ContentImage As Image
        Public Property ContentImageAlignment As ContentAlignment = ContentAlignment.MiddleCenter

        Public Sub New()
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            DoubleBuffered = True
        End Sub

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _bs
            End Get
            Set(value As BorderStyles)
                _bs = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None,
                                     If(value = BorderStyles.Style3D, System.Windows.Forms.BorderStyle.Fixed3D, System.Windows.Forms.BorderStyle.FixedSingle))
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' The control's colours are its appearance's, as in the vendor's controls: the one set last shows.
        Public Overrides Property ForeColor As Color
            Get
                Return MyBase.ForeColor
            End Get
            Set(value As Color)
                If Appearance IsNot Nothing Then Appearance.ForeColor = value
                MyBase.ForeColor = value
            End Set
        End Property

        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If Appearance IsNot Nothing Then Appearance.BackColor = value
                MyBase.BackColor = value
            End Set
        End Property

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Look.Apply(Appearance, Me, True)
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            Look.Apply(Appearance, Me, True)
            MyBase.OnPaintBackground(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ContentImage Is Nothing Then Return
            Dim r = ClientRectangle, s = ContentImage.Size, i = CInt(Math.Log(ContentImageAlignment, 2))
            Dim x = r.X + (r.Width - s.Width) * (i Mod 4) \ 2, y = r.Y + (r.Height - s.Height) * (i \ 4) \ 2
            e.Graphics.DrawImage(ContentImage, x, y, s.Width, s.Height)
        End Sub
    End Class

    Public Class GroupCaptionImageOptions
        Public Property Image As Image
    End Class

    ' A panel with a caption bar; header buttons are real buttons laid out in the bar.
    Public Class GroupControl
        Inherits PanelControl
        Public Event CustomButtonClick(sender As Object, e As XtraBars.Docking2010.BaseButtonEventArgs)
        Private ReadOnly _headerButtons As New List(Of Button)
        Private _showCaption As Boolean = True
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property CaptionImageOptions As New GroupCaptionImageOptions
        Public Property CustomHeaderButtonsLocation As GroupElementLocation
        Public ReadOnly Property CustomHeaderButtons As BaseButtonCollection

        Public Sub New()
            CustomHeaderButtons = New BaseButtonCollection(AddressOf BuildButtons)
            ResizeRedraw = True
        End Sub

        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value
                PerformLayout()
                Invalidate()
            End Set
        End Property

        Private ReadOnly Property CaptionFont As Font
            Get
                Return If(AppearanceCaption.Options.UseFont AndAlso AppearanceCaption.Font IsNot Nothing, AppearanceCaption.Font, Font)
            End Get
        End Property

        Private ReadOnly Property CaptionHeight As Integer
            Get
                Return If(_showCaption, Math.Max(CaptionFont.Height, If(CaptionImageOptions.Image Is Nothing, 0, CaptionImageOptions.Image.Height)) + 8, 0)
            End Get
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r = MyBase.DisplayRectangle, h = CaptionHeight
                Return New Rectangle(r.X + 1, r.Y + h, Math.Max(0, r.Width - 2), Math.Max(0, r.Height - h - 1))
            End Get
        End Property

        Private Sub BuildButtons()
            For Each b In _headerButtons
                Controls.Remove(b)
                b.Dispose()
            Next
            _headerButtons.Clear()
            For Each ib In CustomHeaderButtons
                Dim b As New Button With {.FlatStyle = FlatStyle.Flat, .TabStop = False, .Tag = ib, .TextImageRelation = TextImageRelation.ImageBeforeText}
                b.FlatAppearance.BorderSize = 0
                AddHandler b.Click, Sub(s, e) RaiseEvent CustomButtonClick(Me, New XtraBars.Docking2010.BaseButtonEventArgs(ib))
                ib.Properties.Changed = AddressOf PlaceButtons
                _headerButtons.Add(b)
                Controls.Add(b)
            Next
            PlaceButtons()
        End Sub

        Private Sub PlaceButtons()
            If _headerButtons.Count = 0 Then Return
            Dim x = 6 + If(CaptionImageOptions.Image Is Nothing, 0, CaptionImageOptions.Image.Width + 4)
            If CustomHeaderButtonsLocation <> GroupElementLocation.BeforeText Then x += TextRenderer.MeasureText(Text, CaptionFont).Width + 8
            For Each b In _headerButtons
                Dim p = DirectCast(b.Tag, IBaseButton).Properties
                b.Text = p.Caption
                b.Image = p.ImageOptions.Image
                b.Visible = p.Visible AndAlso _showCaption
                b.Enabled = p.Enabled
                b.Font = Font
                b.Height = Math.Max(16, CaptionHeight - 4)
                b.Width = TextRenderer.MeasureText(If(p.Caption, ""), Font).Width + 12 + If(b.Image Is Nothing, 0, b.Image.Width + 4)
                b.Location = New Point(x, 2)
                If b.Visible Then x += b.Width + 4
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            PlaceButtons()
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not _showCaption Then Return
            Dim h = CaptionHeight, g = e.Graphics
            Using br As New SolidBrush(ControlPaint.Light(SystemColors.ControlDark, 0.6F))
                g.FillRectangle(br, 0, 0, Width, h)
            End Using
            Dim x = 6
            If CaptionImageOptions.Image IsNot Nothing Then
                g.DrawImage(CaptionImageOptions.Image, x, (h - CaptionImageOptions.Image.Height) \ 2)
                x += CaptionImageOptions.Image.Width + 4
            End If
            If CustomHeaderButtonsLocation = GroupElementLocation.BeforeText Then x = _headerButtons.Where(Function(b) b.Visible).Select(Function(b) b.Right + 4).DefaultIfEmpty(x).Max()
            Dim fc = If(AppearanceCaption.ForeColor.IsEmpty, ForeColor, AppearanceCaption.ForeColor)
            Dim fl = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis
            Dim ha = AppearanceCaption.TextOptions.HAlignment
            If ha = HorzAlignment.Center Then fl = fl Or TextFormatFlags.HorizontalCenter
            If ha = HorzAlignment.Far Then fl = fl Or TextFormatFlags.Right
            TextRenderer.DrawText(g, Text, CaptionFont, New Rectangle(x, 0, Width - x - 4, h), fc, fl)
        End Sub
    End Class

    Public Enum FormatCondition
        None
        Equal
        NotEqual
        Less
        Expression
    End Enum

    ' Format rules for grids: plain holders read by the grid.
    Public MustInherit Class FormatConditionRuleBase
        Public ReadOnly Property Appearance As New AppearanceObjectEx
    End Class

    Public Class FormatConditionRuleValue
        Inherits FormatConditionRuleBase
        Public Property Condition As FormatCondition
        Public Property Value1 As Object
        Public Property Expression As String = ""
    End Class

    Public Class FormatConditionRuleExpression
        Inherits FormatConditionRuleBase
        Public Property Expression As String = ""
    End Class
End Namespace
